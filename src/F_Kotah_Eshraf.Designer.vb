<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Kotah_Eshraf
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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.List_Eslob = New System.Windows.Forms.ListBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Butt_printMjal = New System.Windows.Forms.Button()
        Me.Cmb_Modh = New System.Windows.Forms.ComboBox()
        Me.Butt_clear = New System.Windows.Forms.Button()
        Me.Butt_print = New System.Windows.Forms.Button()
        Me.Butt_save = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxT_Msool = New System.Windows.Forms.TextBox()
        Me.btn_openForm = New System.Windows.Forms.Button()
        Me.TxT_Ehtyg = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxT_ProcedureName = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Cmb_Elements = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Cmb_Mjal_Eshraf = New System.Windows.Forms.ComboBox()
        Me.TxT_Eslob = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.List_Kotah = New System.Windows.Forms.ListBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ListMgalEshraf = New System.Windows.Forms.ListBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DGV_ProceduresEshraf = New System.Windows.Forms.DataGridView()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kotah_Moashrat_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KOTH_Main_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MJAL_Eshraf_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Element_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProcedureName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ehtyg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Eslob = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Msool = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Modh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.DGV_ProceduresEshraf, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.List_Eslob)
        Me.Panel1.Controls.Add(Me.ListBox1)
        Me.Panel1.Controls.Add(Me.Butt_printMjal)
        Me.Panel1.Controls.Add(Me.Cmb_Modh)
        Me.Panel1.Controls.Add(Me.Butt_clear)
        Me.Panel1.Controls.Add(Me.Butt_print)
        Me.Panel1.Controls.Add(Me.Butt_save)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.TxT_Msool)
        Me.Panel1.Controls.Add(Me.btn_openForm)
        Me.Panel1.Controls.Add(Me.TxT_Ehtyg)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.TxT_ProcedureName)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Cmb_Elements)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Cmb_Mjal_Eshraf)
        Me.Panel1.Controls.Add(Me.TxT_Eslob)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1385, 340)
        Me.Panel1.TabIndex = 2
        '
        'List_Eslob
        '
        Me.List_Eslob.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.List_Eslob.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.List_Eslob.FormattingEnabled = True
        Me.List_Eslob.ItemHeight = 18
        Me.List_Eslob.Items.AddRange(New Object() {"ورشة عمل", "دورات تدريبية", "نشرات تربوية", "زيارات صفية تبادلية", "مجتمعات تعلم مهنية"})
        Me.List_Eslob.Location = New System.Drawing.Point(52, 83)
        Me.List_Eslob.Name = "List_Eslob"
        Me.List_Eslob.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.List_Eslob.Size = New System.Drawing.Size(183, 112)
        Me.List_Eslob.TabIndex = 71
        '
        'ListBox1
        '
        Me.ListBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 18
        Me.ListBox1.Items.AddRange(New Object() {"المشرف التربوي", "اللجنة الإدارية", "لجنة التوجيه والإرشاد", "لجنة التحصيل الدراسي", "لجنة التميز", "فريق الصندوق المدرسي", "فريق الأمن والسلامة"})
        Me.ListBox1.Location = New System.Drawing.Point(866, 175)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.ListBox1.Size = New System.Drawing.Size(183, 148)
        Me.ListBox1.TabIndex = 70
        '
        'Butt_printMjal
        '
        Me.Butt_printMjal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Butt_printMjal.Image = My.Resources.Resources.Printer_32x32
        Me.Butt_printMjal.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Butt_printMjal.Location = New System.Drawing.Point(193, 287)
        Me.Butt_printMjal.Name = "Butt_printMjal"
        Me.Butt_printMjal.Size = New System.Drawing.Size(150, 36)
        Me.Butt_printMjal.TabIndex = 69
        Me.Butt_printMjal.Text = "خطة مجال محدد"
        Me.Butt_printMjal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Butt_printMjal.UseVisualStyleBackColor = True
        '
        'Cmb_Modh
        '
        Me.Cmb_Modh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cmb_Modh.FormattingEnabled = True
        Me.Cmb_Modh.Location = New System.Drawing.Point(241, 233)
        Me.Cmb_Modh.Name = "Cmb_Modh"
        Me.Cmb_Modh.Size = New System.Drawing.Size(351, 26)
        Me.Cmb_Modh.TabIndex = 68
        '
        'Butt_clear
        '
        Me.Butt_clear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Butt_clear.Image = My.Resources.Resources.Clear_32x32
        Me.Butt_clear.Location = New System.Drawing.Point(421, 287)
        Me.Butt_clear.Name = "Butt_clear"
        Me.Butt_clear.Size = New System.Drawing.Size(62, 36)
        Me.Butt_clear.TabIndex = 67
        Me.Butt_clear.UseVisualStyleBackColor = True
        '
        'Butt_print
        '
        Me.Butt_print.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Butt_print.Image = My.Resources.Resources.Printer_32x32
        Me.Butt_print.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Butt_print.Location = New System.Drawing.Point(23, 287)
        Me.Butt_print.Name = "Butt_print"
        Me.Butt_print.Size = New System.Drawing.Size(163, 36)
        Me.Butt_print.TabIndex = 66
        Me.Butt_print.Text = "خطة جميع المجالات"
        Me.Butt_print.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Butt_print.UseVisualStyleBackColor = True
        '
        'Butt_save
        '
        Me.Butt_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Butt_save.Image = My.Resources.Resources.Save_32x32
        Me.Butt_save.Location = New System.Drawing.Point(353, 287)
        Me.Butt_save.Name = "Butt_save"
        Me.Butt_save.Size = New System.Drawing.Size(62, 36)
        Me.Butt_save.TabIndex = 10
        Me.Butt_save.Tag = "حفظ"
        Me.Butt_save.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(1252, 177)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(112, 18)
        Me.Label9.TabIndex = 31
        Me.Label9.Text = "المسؤول عن التنفيذ"
        '
        'TxT_Msool
        '
        Me.TxT_Msool.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxT_Msool.Location = New System.Drawing.Point(1055, 201)
        Me.TxT_Msool.Multiline = True
        Me.TxT_Msool.Name = "TxT_Msool"
        Me.TxT_Msool.Size = New System.Drawing.Size(313, 122)
        Me.TxT_Msool.TabIndex = 7
        '
        'btn_openForm
        '
        Me.btn_openForm.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_openForm.Image = My.Resources.Resources.Add_16x16
        Me.btn_openForm.Location = New System.Drawing.Point(527, 21)
        Me.btn_openForm.Name = "btn_openForm"
        Me.btn_openForm.Size = New System.Drawing.Size(36, 23)
        Me.btn_openForm.TabIndex = 25
        Me.btn_openForm.UseVisualStyleBackColor = True
        '
        'TxT_Ehtyg
        '
        Me.TxT_Ehtyg.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxT_Ehtyg.Location = New System.Drawing.Point(1017, 88)
        Me.TxT_Ehtyg.Multiline = True
        Me.TxT_Ehtyg.Name = "TxT_Ehtyg"
        Me.TxT_Ehtyg.Size = New System.Drawing.Size(351, 76)
        Me.TxT_Ehtyg.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(461, 65)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(127, 18)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "اساليب وطرق التحسين"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(523, 207)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 18)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "مدة الانجاز"
        '
        'TxT_ProcedureName
        '
        Me.TxT_ProcedureName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxT_ProcedureName.Location = New System.Drawing.Point(607, 88)
        Me.TxT_ProcedureName.Multiline = True
        Me.TxT_ProcedureName.Name = "TxT_ProcedureName"
        Me.TxT_ProcedureName.Size = New System.Drawing.Size(400, 76)
        Me.TxT_ProcedureName.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(904, 65)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(98, 18)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "إجراءات التحسين"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(873, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(158, 18)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "الاطار /العنصر المراد تحسينه"
        '
        'Cmb_Elements
        '
        Me.Cmb_Elements.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cmb_Elements.FormattingEnabled = True
        Me.Cmb_Elements.Location = New System.Drawing.Point(569, 21)
        Me.Cmb_Elements.Name = "Cmb_Elements"
        Me.Cmb_Elements.Size = New System.Drawing.Size(298, 26)
        Me.Cmb_Elements.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(1320, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 18)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "المجال"
        '
        'Cmb_Mjal_Eshraf
        '
        Me.Cmb_Mjal_Eshraf.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cmb_Mjal_Eshraf.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Cmb_Mjal_Eshraf.Enabled = False
        Me.Cmb_Mjal_Eshraf.FormattingEnabled = True
        Me.Cmb_Mjal_Eshraf.Location = New System.Drawing.Point(1055, 21)
        Me.Cmb_Mjal_Eshraf.Name = "Cmb_Mjal_Eshraf"
        Me.Cmb_Mjal_Eshraf.Size = New System.Drawing.Size(259, 26)
        Me.Cmb_Mjal_Eshraf.TabIndex = 2
        '
        'TxT_Eslob
        '
        Me.TxT_Eslob.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxT_Eslob.Location = New System.Drawing.Point(241, 88)
        Me.TxT_Eslob.Multiline = True
        Me.TxT_Eslob.Name = "TxT_Eslob"
        Me.TxT_Eslob.Size = New System.Drawing.Size(351, 107)
        Me.TxT_Eslob.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(1277, 66)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 18)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "وصف الاحتياج"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label7.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label7.Location = New System.Drawing.Point(1017, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(357, 24)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "اختر الخطة المراد العمل عليها"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'List_Kotah
        '
        Me.List_Kotah.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.List_Kotah.FormattingEnabled = True
        Me.List_Kotah.ItemHeight = 18
        Me.List_Kotah.Location = New System.Drawing.Point(1017, 49)
        Me.List_Kotah.Name = "List_Kotah"
        Me.List_Kotah.Size = New System.Drawing.Size(357, 112)
        Me.List_Kotah.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.ListMgalEshraf)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.DGV_ProceduresEshraf)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.List_Kotah)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 340)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel2.Size = New System.Drawing.Size(1385, 428)
        Me.Panel2.TabIndex = 3
        '
        'ListMgalEshraf
        '
        Me.ListMgalEshraf.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListMgalEshraf.FormattingEnabled = True
        Me.ListMgalEshraf.ItemHeight = 18
        Me.ListMgalEshraf.Location = New System.Drawing.Point(1017, 196)
        Me.ListMgalEshraf.Name = "ListMgalEshraf"
        Me.ListMgalEshraf.Size = New System.Drawing.Size(357, 112)
        Me.ListMgalEshraf.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label8.Location = New System.Drawing.Point(1017, 167)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(357, 24)
        Me.Label8.TabIndex = 64
        Me.Label8.Text = "مجالات الاشراف"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DGV_ProceduresEshraf
        '
        Me.DGV_ProceduresEshraf.AllowUserToAddRows = False
        Me.DGV_ProceduresEshraf.AllowUserToDeleteRows = False
        Me.DGV_ProceduresEshraf.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_ProceduresEshraf.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.DGV_ProceduresEshraf.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_ProceduresEshraf.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.Kotah_Moashrat_id, Me.KOTH_Main_id, Me.MJAL_Eshraf_id, Me.Element_id, Me.ProcedureName, Me.Ehtyg, Me.Eslob, Me.Msool, Me.Modh})
        Me.DGV_ProceduresEshraf.Location = New System.Drawing.Point(10, 10)
        Me.DGV_ProceduresEshraf.Name = "DGV_ProceduresEshraf"
        Me.DGV_ProceduresEshraf.ReadOnly = True
        Me.DGV_ProceduresEshraf.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_ProceduresEshraf.Size = New System.Drawing.Size(997, 397)
        Me.DGV_ProceduresEshraf.TabIndex = 11
        '
        'ID
        '
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        Me.ID.Visible = False
        '
        'Kotah_Moashrat_id
        '
        Me.Kotah_Moashrat_id.HeaderText = "Kotah_Moashrat_id"
        Me.Kotah_Moashrat_id.Name = "Kotah_Moashrat_id"
        Me.Kotah_Moashrat_id.ReadOnly = True
        Me.Kotah_Moashrat_id.Visible = False
        '
        'KOTH_Main_id
        '
        Me.KOTH_Main_id.HeaderText = "KOTH_Main_id"
        Me.KOTH_Main_id.Name = "KOTH_Main_id"
        Me.KOTH_Main_id.ReadOnly = True
        Me.KOTH_Main_id.Visible = False
        '
        'MJAL_Eshraf_id
        '
        Me.MJAL_Eshraf_id.HeaderText = "MJAL_Eshraf_id"
        Me.MJAL_Eshraf_id.Name = "MJAL_Eshraf_id"
        Me.MJAL_Eshraf_id.ReadOnly = True
        Me.MJAL_Eshraf_id.Visible = False
        '
        'Element_id
        '
        Me.Element_id.HeaderText = "Element_id"
        Me.Element_id.Name = "Element_id"
        Me.Element_id.ReadOnly = True
        Me.Element_id.Visible = False
        '
        'ProcedureName
        '
        Me.ProcedureName.HeaderText = "الإجراء"
        Me.ProcedureName.Name = "ProcedureName"
        Me.ProcedureName.ReadOnly = True
        Me.ProcedureName.Width = 400
        '
        'Ehtyg
        '
        Me.Ehtyg.HeaderText = "إحتياج الإجراء"
        Me.Ehtyg.Name = "Ehtyg"
        Me.Ehtyg.ReadOnly = True
        Me.Ehtyg.Width = 150
        '
        'Eslob
        '
        Me.Eslob.HeaderText = "اسلوب التنفيذ"
        Me.Eslob.Name = "Eslob"
        Me.Eslob.ReadOnly = True
        Me.Eslob.Width = 150
        '
        'Msool
        '
        Me.Msool.HeaderText = "مسؤول التنفيذ"
        Me.Msool.Name = "Msool"
        Me.Msool.ReadOnly = True
        Me.Msool.Width = 150
        '
        'Modh
        '
        Me.Modh.HeaderText = "مدة الإنجاز"
        Me.Modh.Name = "Modh"
        Me.Modh.ReadOnly = True
        Me.Modh.Width = 150
        '
        'F_Kotah_Eshraf
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1385, 768)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "F_Kotah_Eshraf"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "بناء خطة التحسين"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.DGV_ProceduresEshraf, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents TxT_Ehtyg As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents TxT_ProcedureName As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Cmb_Elements As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Cmb_Mjal_Eshraf As ComboBox
    Friend WithEvents TxT_Eslob As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents DGV_ProceduresEshraf As DataGridView
    Friend WithEvents btn_openForm As Button
    Friend WithEvents Label7 As Label
    Friend WithEvents List_Kotah As ListBox
    Friend WithEvents Label9 As Label
    Friend WithEvents TxT_Msool As TextBox
    Friend WithEvents ListMgalEshraf As ListBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Butt_print As Button
    Friend WithEvents Butt_save As Button
    Friend WithEvents Butt_clear As Button
    Friend WithEvents ID As DataGridViewTextBoxColumn
    Friend WithEvents Kotah_Moashrat_id As DataGridViewTextBoxColumn
    Friend WithEvents KOTH_Main_id As DataGridViewTextBoxColumn
    Friend WithEvents MJAL_Eshraf_id As DataGridViewTextBoxColumn
    Friend WithEvents Element_id As DataGridViewTextBoxColumn
    Friend WithEvents ProcedureName As DataGridViewTextBoxColumn
    Friend WithEvents Ehtyg As DataGridViewTextBoxColumn
    Friend WithEvents Eslob As DataGridViewTextBoxColumn
    Friend WithEvents Msool As DataGridViewTextBoxColumn
    Friend WithEvents Modh As DataGridViewTextBoxColumn
    Friend WithEvents Cmb_Modh As ComboBox
    Friend WithEvents Butt_printMjal As Button
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents List_Eslob As ListBox
End Class
