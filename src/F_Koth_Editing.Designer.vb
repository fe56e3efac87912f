<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Koth_Editing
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
        Me.ListBox_miyar = New System.Windows.Forms.ListBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ListMgal = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.List_Kotah = New System.Windows.Forms.ListBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DGV_kotahMoashrat = New System.Windows.Forms.DataGridView()
        Me.Kotah_Moasher_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mjal_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mayar_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Rmz = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MoashrName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nsbah_moasher = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Lavel_now = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Lavel_wanted = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Modah = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxT_addMosher = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Cmb_Lavel_wanted = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Butt_print = New System.Windows.Forms.Button()
        Me.Butt_save = New System.Windows.Forms.Button()
        Me.Cmb_Modah = New System.Windows.Forms.ComboBox()
        Me.TxT_Rmz = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxT_LevelNow = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DGV_Proce = New System.Windows.Forms.DataGridView()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mjal_name2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProcedureName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Butt_printMnsah = New System.Windows.Forms.Button()
        CType(Me.DGV_kotahMoashrat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.DGV_Proce, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ListBox_miyar
        '
        Me.ListBox_miyar.FormattingEnabled = True
        Me.ListBox_miyar.ItemHeight = 18
        Me.ListBox_miyar.Location = New System.Drawing.Point(191, 264)
        Me.ListBox_miyar.Name = "ListBox_miyar"
        Me.ListBox_miyar.Size = New System.Drawing.Size(269, 112)
        Me.ListBox_miyar.TabIndex = 92
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label6.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.Location = New System.Drawing.Point(191, 235)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(269, 24)
        Me.Label6.TabIndex = 91
        Me.Label6.Text = "حدد المعيار"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListMgal
        '
        Me.ListMgal.FormattingEnabled = True
        Me.ListMgal.ItemHeight = 18
        Me.ListMgal.Location = New System.Drawing.Point(8, 264)
        Me.ListMgal.Name = "ListMgal"
        Me.ListMgal.Size = New System.Drawing.Size(177, 112)
        Me.ListMgal.TabIndex = 89
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 235)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(177, 24)
        Me.Label1.TabIndex = 90
        Me.Label1.Text = "حدد المجال"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'List_Kotah
        '
        Me.List_Kotah.FormattingEnabled = True
        Me.List_Kotah.ItemHeight = 18
        Me.List_Kotah.Location = New System.Drawing.Point(12, 108)
        Me.List_Kotah.Name = "List_Kotah"
        Me.List_Kotah.Size = New System.Drawing.Size(448, 112)
        Me.List_Kotah.TabIndex = 87
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 79)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(448, 24)
        Me.Label5.TabIndex = 88
        Me.Label5.Text = "اختر الخطة المراد العمل عليها"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DGV_kotahMoashrat
        '
        Me.DGV_kotahMoashrat.AllowUserToAddRows = False
        Me.DGV_kotahMoashrat.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_kotahMoashrat.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_kotahMoashrat.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_kotahMoashrat.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Kotah_Moasher_ID, Me.Mjal_name, Me.Mayar_name, Me.Rmz, Me.MoashrName, Me.Nsbah_moasher, Me.Lavel_now, Me.Lavel_wanted, Me.Modah})
        Me.DGV_kotahMoashrat.Location = New System.Drawing.Point(466, 83)
        Me.DGV_kotahMoashrat.Name = "DGV_kotahMoashrat"
        Me.DGV_kotahMoashrat.ReadOnly = True
        Me.DGV_kotahMoashrat.RowHeadersVisible = False
        Me.DGV_kotahMoashrat.RowHeadersWidth = 51
        Me.DGV_kotahMoashrat.RowTemplate.Height = 25
        Me.DGV_kotahMoashrat.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_kotahMoashrat.Size = New System.Drawing.Size(751, 293)
        Me.DGV_kotahMoashrat.TabIndex = 93
        '
        'Kotah_Moasher_ID
        '
        Me.Kotah_Moasher_ID.HeaderText = "Kotah_Moasher_ID"
        Me.Kotah_Moasher_ID.Name = "Kotah_Moasher_ID"
        Me.Kotah_Moasher_ID.ReadOnly = True
        Me.Kotah_Moasher_ID.Visible = False
        '
        'Mjal_name
        '
        Me.Mjal_name.HeaderText = "المجال"
        Me.Mjal_name.Name = "Mjal_name"
        Me.Mjal_name.ReadOnly = True
        '
        'Mayar_name
        '
        Me.Mayar_name.HeaderText = "المعيار"
        Me.Mayar_name.Name = "Mayar_name"
        Me.Mayar_name.ReadOnly = True
        '
        'Rmz
        '
        Me.Rmz.HeaderText = "رمز المؤشر"
        Me.Rmz.Name = "Rmz"
        Me.Rmz.ReadOnly = True
        Me.Rmz.Width = 88
        '
        'MoashrName
        '
        Me.MoashrName.HeaderText = "المؤشر"
        Me.MoashrName.Name = "MoashrName"
        Me.MoashrName.ReadOnly = True
        '
        'Nsbah_moasher
        '
        Me.Nsbah_moasher.HeaderText = "المعدل"
        Me.Nsbah_moasher.Name = "Nsbah_moasher"
        Me.Nsbah_moasher.ReadOnly = True
        Me.Nsbah_moasher.Width = 80
        '
        'Lavel_now
        '
        Me.Lavel_now.HeaderText = "المستوى"
        Me.Lavel_now.Name = "Lavel_now"
        Me.Lavel_now.ReadOnly = True
        Me.Lavel_now.Width = 80
        '
        'Lavel_wanted
        '
        Me.Lavel_wanted.HeaderText = "المستوى المستهدف"
        Me.Lavel_wanted.Name = "Lavel_wanted"
        Me.Lavel_wanted.ReadOnly = True
        Me.Lavel_wanted.Visible = False
        '
        'Modah
        '
        Me.Modah.HeaderText = "مدة التحسين"
        Me.Modah.Name = "Modah"
        Me.Modah.ReadOnly = True
        Me.Modah.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(1036, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 18)
        Me.Label3.TabIndex = 95
        Me.Label3.Text = "عدد المؤشرات"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxT_addMosher
        '
        Me.TxT_addMosher.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxT_addMosher.Location = New System.Drawing.Point(1124, 51)
        Me.TxT_addMosher.Name = "TxT_addMosher"
        Me.TxT_addMosher.ReadOnly = True
        Me.TxT_addMosher.Size = New System.Drawing.Size(93, 26)
        Me.TxT_addMosher.TabIndex = 94
        Me.TxT_addMosher.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(247, 110)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(154, 18)
        Me.Label8.TabIndex = 97
        Me.Label8.Text = "المستوى المستهدف للمؤشر"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cmb_Lavel_wanted
        '
        Me.Cmb_Lavel_wanted.FormattingEnabled = True
        Me.Cmb_Lavel_wanted.Items.AddRange(New Object() {"التميز", "التقدم", "الانطلاق", "التهيئة"})
        Me.Cmb_Lavel_wanted.Location = New System.Drawing.Point(105, 106)
        Me.Cmb_Lavel_wanted.Name = "Cmb_Lavel_wanted"
        Me.Cmb_Lavel_wanted.Size = New System.Drawing.Size(136, 26)
        Me.Cmb_Lavel_wanted.TabIndex = 96
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(247, 141)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 18)
        Me.Label2.TabIndex = 100
        Me.Label2.Text = "مدة الانجاز"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Butt_printMnsah)
        Me.Panel1.Controls.Add(Me.Butt_print)
        Me.Panel1.Controls.Add(Me.Butt_save)
        Me.Panel1.Controls.Add(Me.Cmb_Modah)
        Me.Panel1.Controls.Add(Me.TxT_Rmz)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.TxT_LevelNow)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Cmb_Lavel_wanted)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(8, 399)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(452, 267)
        Me.Panel1.TabIndex = 102
        '
        'Butt_print
        '
        Me.Butt_print.Image = My.Resources.Resources.Printer_32x32
        Me.Butt_print.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Butt_print.Location = New System.Drawing.Point(3, 219)
        Me.Butt_print.Name = "Butt_print"
        Me.Butt_print.Size = New System.Drawing.Size(173, 36)
        Me.Butt_print.TabIndex = 108
        Me.Butt_print.Text = "خطة التحسين والتطوير"
        Me.Butt_print.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Butt_print.UseVisualStyleBackColor = True
        '
        'Butt_save
        '
        Me.Butt_save.Image = My.Resources.Resources.Save_32x32
        Me.Butt_save.Location = New System.Drawing.Point(380, 219)
        Me.Butt_save.Name = "Butt_save"
        Me.Butt_save.Size = New System.Drawing.Size(62, 36)
        Me.Butt_save.TabIndex = 107
        Me.Butt_save.Tag = "حفظ"
        Me.Butt_save.UseVisualStyleBackColor = True
        '
        'Cmb_Modah
        '
        Me.Cmb_Modah.FormattingEnabled = True
        Me.Cmb_Modah.Items.AddRange(New Object() {"فصل دراسي كامل", "عام دراسي كامل"})
        Me.Cmb_Modah.Location = New System.Drawing.Point(17, 138)
        Me.Cmb_Modah.Name = "Cmb_Modah"
        Me.Cmb_Modah.Size = New System.Drawing.Size(224, 26)
        Me.Cmb_Modah.TabIndex = 106
        '
        'TxT_Rmz
        '
        Me.TxT_Rmz.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.TxT_Rmz.Location = New System.Drawing.Point(105, 29)
        Me.TxT_Rmz.Name = "TxT_Rmz"
        Me.TxT_Rmz.ReadOnly = True
        Me.TxT_Rmz.Size = New System.Drawing.Size(136, 26)
        Me.TxT_Rmz.TabIndex = 104
        Me.TxT_Rmz.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(247, 33)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(63, 18)
        Me.Label7.TabIndex = 105
        Me.Label7.Text = "رمز المؤشر"
        '
        'TxT_LevelNow
        '
        Me.TxT_LevelNow.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.TxT_LevelNow.Location = New System.Drawing.Point(105, 61)
        Me.TxT_LevelNow.Name = "TxT_LevelNow"
        Me.TxT_LevelNow.ReadOnly = True
        Me.TxT_LevelNow.Size = New System.Drawing.Size(136, 26)
        Me.TxT_LevelNow.TabIndex = 102
        Me.TxT_LevelNow.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(247, 65)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(127, 18)
        Me.Label4.TabIndex = 103
        Me.Label4.Text = "المستوى الحالي للمؤشر"
        '
        'DGV_Proce
        '
        Me.DGV_Proce.AllowUserToAddRows = False
        Me.DGV_Proce.AllowUserToDeleteRows = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Proce.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_Proce.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Proce.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.Mjal_name2, Me.ProcedureName})
        Me.DGV_Proce.Location = New System.Drawing.Point(467, 444)
        Me.DGV_Proce.Name = "DGV_Proce"
        Me.DGV_Proce.ReadOnly = True
        Me.DGV_Proce.RowHeadersVisible = False
        Me.DGV_Proce.RowHeadersWidth = 51
        Me.DGV_Proce.RowTemplate.Height = 25
        Me.DGV_Proce.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Proce.Size = New System.Drawing.Size(751, 222)
        Me.DGV_Proce.TabIndex = 103
        '
        'ID
        '
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        Me.ID.Visible = False
        '
        'Mjal_name2
        '
        Me.Mjal_name2.HeaderText = "المجال"
        Me.Mjal_name2.Name = "Mjal_name2"
        Me.Mjal_name2.ReadOnly = True
        Me.Mjal_name2.Width = 180
        '
        'ProcedureName
        '
        Me.ProcedureName.HeaderText = "الإجراء"
        Me.ProcedureName.Name = "ProcedureName"
        Me.ProcedureName.ReadOnly = True
        Me.ProcedureName.Width = 550
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tajawal ExtraBold", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(417, 9)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(395, 40)
        Me.Label9.TabIndex = 104
        Me.Label9.Text = " خطة التطوير والتحسين العامة "
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Calibri", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(701, 405)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(300, 24)
        Me.Label10.TabIndex = 105
        Me.Label10.Text = "الإجراءات المسجلة للمؤشر المحدد بالأعلى"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Butt_printMnsah
        '
        Me.Butt_printMnsah.Image = My.Resources.Resources.Printer_32x32
        Me.Butt_printMnsah.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Butt_printMnsah.Location = New System.Drawing.Point(182, 219)
        Me.Butt_printMnsah.Name = "Butt_printMnsah"
        Me.Butt_printMnsah.Size = New System.Drawing.Size(199, 36)
        Me.Butt_printMnsah.TabIndex = 109
        Me.Butt_printMnsah.Text = "خطة إجراءات المجال للمنصه"
        Me.Butt_printMnsah.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Butt_printMnsah.UseVisualStyleBackColor = True
        '
        'F_Koth_Editing
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1229, 688)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.DGV_Proce)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxT_addMosher)
        Me.Controls.Add(Me.DGV_kotahMoashrat)
        Me.Controls.Add(Me.ListBox_miyar)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ListMgal)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.List_Kotah)
        Me.Controls.Add(Me.Label5)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "F_Koth_Editing"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.DGV_kotahMoashrat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DGV_Proce, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ListBox_miyar As Windows.Forms.ListBox
    Friend WithEvents Label6 As Windows.Forms.Label
    Friend WithEvents ListMgal As Windows.Forms.ListBox
    Friend WithEvents Label1 As Windows.Forms.Label
    Friend WithEvents List_Kotah As Windows.Forms.ListBox
    Friend WithEvents Label5 As Windows.Forms.Label
    Friend WithEvents DGV_kotahMoashrat As Windows.Forms.DataGridView
    Friend WithEvents Label3 As Windows.Forms.Label
    Friend WithEvents TxT_addMosher As Windows.Forms.TextBox
    Friend WithEvents Label8 As Windows.Forms.Label
    Friend WithEvents Cmb_Lavel_wanted As Windows.Forms.ComboBox
    Friend WithEvents Label2 As Windows.Forms.Label
    Friend WithEvents Panel1 As Windows.Forms.Panel
    Friend WithEvents TxT_Rmz As Windows.Forms.TextBox
    Friend WithEvents Label7 As Windows.Forms.Label
    Friend WithEvents TxT_LevelNow As Windows.Forms.TextBox
    Friend WithEvents Label4 As Windows.Forms.Label
    Friend WithEvents Cmb_Modah As Windows.Forms.ComboBox
    Friend WithEvents Butt_save As Windows.Forms.Button
    Friend WithEvents Butt_print As Windows.Forms.Button
    Friend WithEvents DGV_Proce As Windows.Forms.DataGridView
    Friend WithEvents Kotah_Moasher_ID As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mjal_name As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mayar_name As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rmz As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MoashrName As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nsbah_moasher As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Lavel_now As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Lavel_wanted As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Modah As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label9 As Windows.Forms.Label
    Friend WithEvents Label10 As Windows.Forms.Label
    Friend WithEvents ID As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mjal_name2 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProcedureName As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Butt_printMnsah As Windows.Forms.Button
End Class
