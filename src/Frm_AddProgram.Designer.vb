<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_AddProgram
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
        Me.Butt_print = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBox_Moashr = New System.Windows.Forms.ComboBox()
        Me.ListBox_miyar = New System.Windows.Forms.ListBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Butt_update = New System.Windows.Forms.Button()
        Me.ListBox_Mgal = New System.Windows.Forms.ListBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TxT_AddProgram = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.program_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.program_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.progran_Noa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Butt_save = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TxT_procedure_wsf = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Cmb_Modah = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TxT_Msool = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TxT_ehtyg = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxT_Program_id = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxT_procedureName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxT_Eslob = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Butt_delet = New System.Windows.Forms.Button()
        Me.Butt_clear = New System.Windows.Forms.Button()
        Me.ListMgalEshraf = New System.Windows.Forms.ListBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Butt_print
        '
        Me.Butt_print.Image = My.Resources.Resources.Printer_32x32
        Me.Butt_print.Location = New System.Drawing.Point(195, 586)
        Me.Butt_print.Name = "Butt_print"
        Me.Butt_print.Size = New System.Drawing.Size(62, 36)
        Me.Butt_print.TabIndex = 14
        Me.Butt_print.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.ComboBox_Moashr)
        Me.Panel3.Location = New System.Drawing.Point(268, 51)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(975, 85)
        Me.Panel3.TabIndex = 64
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label6.Location = New System.Drawing.Point(705, 7)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(244, 18)
        Me.Label6.TabIndex = 53
        Me.Label6.Text = "حدد المؤشر المراد إضافة المبادرة أو النشاط له"
        '
        'ComboBox_Moashr
        '
        Me.ComboBox_Moashr.DropDownWidth = 750
        Me.ComboBox_Moashr.Font = New System.Drawing.Font("Tajawal ExtraBold", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Moashr.FormattingEnabled = True
        Me.ComboBox_Moashr.Location = New System.Drawing.Point(101, 32)
        Me.ComboBox_Moashr.Name = "ComboBox_Moashr"
        Me.ComboBox_Moashr.Size = New System.Drawing.Size(849, 30)
        Me.ComboBox_Moashr.TabIndex = 3
        '
        'ListBox_miyar
        '
        Me.ListBox_miyar.FormattingEnabled = True
        Me.ListBox_miyar.ItemHeight = 18
        Me.ListBox_miyar.Location = New System.Drawing.Point(12, 171)
        Me.ListBox_miyar.Name = "ListBox_miyar"
        Me.ListBox_miyar.Size = New System.Drawing.Size(231, 130)
        Me.ListBox_miyar.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(163, 143)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(73, 18)
        Me.Label5.TabIndex = 51
        Me.Label5.Text = "حدد المعيار "
        '
        'Butt_update
        '
        Me.Butt_update.Image = My.Resources.Resources.Edit_32x32
        Me.Butt_update.Location = New System.Drawing.Point(67, 533)
        Me.Butt_update.Name = "Butt_update"
        Me.Butt_update.Size = New System.Drawing.Size(53, 36)
        Me.Butt_update.TabIndex = 19
        Me.Butt_update.Tag = "تعديل"
        Me.Butt_update.UseVisualStyleBackColor = True
        '
        'ListBox_Mgal
        '
        Me.ListBox_Mgal.FormattingEnabled = True
        Me.ListBox_Mgal.ItemHeight = 18
        Me.ListBox_Mgal.Location = New System.Drawing.Point(12, 42)
        Me.ListBox_Mgal.Name = "ListBox_Mgal"
        Me.ListBox_Mgal.Size = New System.Drawing.Size(231, 94)
        Me.ListBox_Mgal.TabIndex = 1
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(1147, 473)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(37, 18)
        Me.Label10.TabIndex = 69
        Me.Label10.Text = "العدد"
        '
        'TxT_AddProgram
        '
        Me.TxT_AddProgram.Font = New System.Drawing.Font("Tajawal ExtraBold", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxT_AddProgram.Location = New System.Drawing.Point(1190, 468)
        Me.TxT_AddProgram.Name = "TxT_AddProgram"
        Me.TxT_AddProgram.ReadOnly = True
        Me.TxT_AddProgram.Size = New System.Drawing.Size(49, 29)
        Me.TxT_AddProgram.TabIndex = 68
        Me.TxT_AddProgram.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.program_id, Me.program_name, Me.progran_Noa})
        Me.DataGridView1.GridColor = System.Drawing.Color.DarkGray
        Me.DataGridView1.Location = New System.Drawing.Point(268, 503)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(975, 209)
        Me.DataGridView1.TabIndex = 67
        '
        'program_id
        '
        Me.program_id.HeaderText = "program_id"
        Me.program_id.Name = "program_id"
        Me.program_id.ReadOnly = True
        Me.program_id.Visible = False
        '
        'program_name
        '
        Me.program_name.HeaderText = "المبادرة أو الإجراء"
        Me.program_name.Name = "program_name"
        Me.program_name.ReadOnly = True
        Me.program_name.Width = 760
        '
        'progran_Noa
        '
        Me.progran_Noa.HeaderText = "النوع"
        Me.progran_Noa.Name = "progran_Noa"
        Me.progran_Noa.ReadOnly = True
        Me.progran_Noa.Width = 120
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.ListBox_miyar)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.ListBox_Mgal)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Location = New System.Drawing.Point(6, 52)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(256, 316)
        Me.Panel4.TabIndex = 65
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(165, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 18)
        Me.Label3.TabIndex = 48
        Me.Label3.Text = "حدد المجال"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(275, 475)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(207, 18)
        Me.Label4.TabIndex = 66
        Me.Label4.Text = "المبادرات والإجراءات  المسجلة للمؤشر"
        '
        'Butt_save
        '
        Me.Butt_save.Image = My.Resources.Resources.Save_32x32
        Me.Butt_save.Location = New System.Drawing.Point(134, 533)
        Me.Butt_save.Name = "Butt_save"
        Me.Butt_save.Size = New System.Drawing.Size(47, 36)
        Me.Butt_save.TabIndex = 10
        Me.Butt_save.Tag = "حفظ"
        Me.Butt_save.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.TxT_procedure_wsf)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Cmb_Modah)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.TxT_Msool)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.TxT_ehtyg)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.TxT_Program_id)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.TxT_procedureName)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.TxT_Eslob)
        Me.Panel1.Location = New System.Drawing.Point(268, 142)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(975, 320)
        Me.Panel1.TabIndex = 62
        '
        'TxT_procedure_wsf
        '
        Me.TxT_procedure_wsf.Location = New System.Drawing.Point(23, 40)
        Me.TxT_procedure_wsf.Multiline = True
        Me.TxT_procedure_wsf.Name = "TxT_procedure_wsf"
        Me.TxT_procedure_wsf.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxT_procedure_wsf.Size = New System.Drawing.Size(594, 83)
        Me.TxT_procedure_wsf.TabIndex = 110
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label13.Location = New System.Drawing.Point(441, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(172, 18)
        Me.Label13.TabIndex = 111
        Me.Label13.Text = "وصف مختصر المبادرة أو الإجراء"
        '
        'Cmb_Modah
        '
        Me.Cmb_Modah.FormattingEnabled = True
        Me.Cmb_Modah.Items.AddRange(New Object() {"فصل دراسي كامل", "عام دراسي كامل"})
        Me.Cmb_Modah.Location = New System.Drawing.Point(667, 281)
        Me.Cmb_Modah.Name = "Cmb_Modah"
        Me.Cmb_Modah.Size = New System.Drawing.Size(211, 26)
        Me.Cmb_Modah.TabIndex = 109
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(884, 285)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(65, 18)
        Me.Label12.TabIndex = 46
        Me.Label12.Text = "مدة الانجاز"
        '
        'TxT_Msool
        '
        Me.TxT_Msool.Location = New System.Drawing.Point(23, 161)
        Me.TxT_Msool.Multiline = True
        Me.TxT_Msool.Name = "TxT_Msool"
        Me.TxT_Msool.Size = New System.Drawing.Size(259, 109)
        Me.TxT_Msool.TabIndex = 44
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label11.Location = New System.Drawing.Point(193, 137)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 18)
        Me.Label11.TabIndex = 45
        Me.Label11.Text = "مسؤول التنفيذ"
        '
        'TxT_ehtyg
        '
        Me.TxT_ehtyg.Location = New System.Drawing.Point(637, 161)
        Me.TxT_ehtyg.Multiline = True
        Me.TxT_ehtyg.Name = "TxT_ehtyg"
        Me.TxT_ehtyg.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxT_ehtyg.Size = New System.Drawing.Size(314, 109)
        Me.TxT_ehtyg.TabIndex = 42
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Location = New System.Drawing.Point(760, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(196, 50)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "اختر النوع"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(37, 18)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(53, 22)
        Me.RadioButton1.TabIndex = 5
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "إجراء"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(122, 18)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(56, 22)
        Me.RadioButton2.TabIndex = 4
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "مبادرة"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label9.Location = New System.Drawing.Point(796, 137)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(150, 18)
        Me.Label9.TabIndex = 43
        Me.Label9.Text = "إحتياجات المبادرة أو الإجراء"
        '
        'TxT_Program_id
        '
        Me.TxT_Program_id.Location = New System.Drawing.Point(697, 10)
        Me.TxT_Program_id.Name = "TxT_Program_id"
        Me.TxT_Program_id.Size = New System.Drawing.Size(49, 26)
        Me.TxT_Program_id.TabIndex = 41
        Me.TxT_Program_id.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label7.Location = New System.Drawing.Point(850, 71)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(99, 18)
        Me.Label7.TabIndex = 34
        Me.Label7.Text = "المبادرة أو الإجراء "
        '
        'TxT_procedureName
        '
        Me.TxT_procedureName.Location = New System.Drawing.Point(628, 95)
        Me.TxT_procedureName.Name = "TxT_procedureName"
        Me.TxT_procedureName.Size = New System.Drawing.Size(325, 26)
        Me.TxT_procedureName.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label2.Location = New System.Drawing.Point(509, 137)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(119, 18)
        Me.Label2.TabIndex = 32
        Me.Label2.Text = "اساليب وطرق التنفيذ"
        '
        'TxT_Eslob
        '
        Me.TxT_Eslob.Location = New System.Drawing.Point(292, 161)
        Me.TxT_Eslob.Multiline = True
        Me.TxT_Eslob.Name = "TxT_Eslob"
        Me.TxT_Eslob.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxT_Eslob.Size = New System.Drawing.Size(339, 109)
        Me.TxT_Eslob.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tajawal ExtraBold", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(489, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(471, 40)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "إضافة المبادرات والانشطة للمؤشرات"
        '
        'Butt_delet
        '
        Me.Butt_delet.Image = My.Resources.Resources.Cancel_32x32
        Me.Butt_delet.Location = New System.Drawing.Point(203, 533)
        Me.Butt_delet.Name = "Butt_delet"
        Me.Butt_delet.Size = New System.Drawing.Size(55, 36)
        Me.Butt_delet.TabIndex = 11
        Me.Butt_delet.UseVisualStyleBackColor = True
        '
        'Butt_clear
        '
        Me.Butt_clear.Image = My.Resources.Resources.Clear_32x32
        Me.Butt_clear.Location = New System.Drawing.Point(8, 533)
        Me.Butt_clear.Name = "Butt_clear"
        Me.Butt_clear.Size = New System.Drawing.Size(53, 36)
        Me.Butt_clear.TabIndex = 0
        Me.Butt_clear.UseVisualStyleBackColor = True
        '
        'ListMgalEshraf
        '
        Me.ListMgalEshraf.FormattingEnabled = True
        Me.ListMgalEshraf.ItemHeight = 18
        Me.ListMgalEshraf.Location = New System.Drawing.Point(6, 415)
        Me.ListMgalEshraf.Name = "ListMgalEshraf"
        Me.ListMgalEshraf.Size = New System.Drawing.Size(256, 112)
        Me.ListMgalEshraf.TabIndex = 70
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label8.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label8.Location = New System.Drawing.Point(6, 371)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(256, 41)
        Me.Label8.TabIndex = 71
        Me.Label8.Text = "فلترة حسب مجالات الاشراف "
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Frm_AddProgram
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1256, 726)
        Me.Controls.Add(Me.ListMgalEshraf)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Butt_print)
        Me.Controls.Add(Me.Butt_update)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Butt_save)
        Me.Controls.Add(Me.TxT_AddProgram)
        Me.Controls.Add(Me.Butt_delet)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Butt_clear)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Frm_AddProgram"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Butt_print As Button
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Label6 As Label
    Friend WithEvents ComboBox_Moashr As ComboBox
    Friend WithEvents ListBox_miyar As ListBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Butt_update As Button
    Friend WithEvents ListBox_Mgal As ListBox
    Friend WithEvents Label10 As Label
    Friend WithEvents TxT_AddProgram As TextBox
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Butt_save As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents TxT_ehtyg As TextBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents Label9 As Label
    Friend WithEvents TxT_Program_id As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents TxT_procedureName As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TxT_Eslob As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Butt_delet As Button
    Friend WithEvents Butt_clear As Button
    Friend WithEvents TxT_Msool As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents program_id As DataGridViewTextBoxColumn
    Friend WithEvents program_name As DataGridViewTextBoxColumn
    Friend WithEvents progran_Noa As DataGridViewTextBoxColumn
    Friend WithEvents Label12 As Label
    Friend WithEvents Cmb_Modah As ComboBox
    Friend WithEvents ListMgalEshraf As ListBox
    Friend WithEvents Label8 As Label
    Friend WithEvents TxT_procedure_wsf As TextBox
    Friend WithEvents Label13 As Label
End Class
