<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_AddProcedures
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
        Me.DGV_Procedures = New System.Windows.Forms.DataGridView()
        Me.Procedure_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.procedureName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.procedure_NoA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ehtyg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Eslob = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Msool = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Modh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.chkProgram = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DGV_kothMoasher = New System.Windows.Forms.DataGridView()
        Me.Kotah_Moasher_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KOTH_Main_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Moashr_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Moashr_Rmz = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Title_Moashr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ListBox_Koth_main = New System.Windows.Forms.ListBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Butt_save = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxT_addMoashrat = New System.Windows.Forms.TextBox()
        Me.TxT_addProcedures = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Cmb_Modah = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ListMgalEshraf = New System.Windows.Forms.ListBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ListMgal = New System.Windows.Forms.ListBox()
        Me.Label9 = New System.Windows.Forms.Label()
        CType(Me.DGV_Procedures, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_kothMoasher, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DGV_Procedures
        '
        Me.DGV_Procedures.AllowUserToAddRows = False
        Me.DGV_Procedures.AllowUserToDeleteRows = False
        Me.DGV_Procedures.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Procedures.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Procedure_id, Me.procedureName, Me.procedure_NoA, Me.ehtyg, Me.Eslob, Me.Msool, Me.Modh, Me.chkProgram})
        Me.DGV_Procedures.Location = New System.Drawing.Point(827, 203)
        Me.DGV_Procedures.Name = "DGV_Procedures"
        Me.DGV_Procedures.RowHeadersWidth = 51
        Me.DGV_Procedures.RowTemplate.Height = 25
        Me.DGV_Procedures.Size = New System.Drawing.Size(603, 453)
        Me.DGV_Procedures.TabIndex = 27
        '
        'Procedure_id
        '
        Me.Procedure_id.HeaderText = "Procedure_id"
        Me.Procedure_id.MinimumWidth = 6
        Me.Procedure_id.Name = "Procedure_id"
        Me.Procedure_id.Visible = False
        Me.Procedure_id.Width = 125
        '
        'procedureName
        '
        Me.procedureName.HeaderText = "المبادرة  / الإجراء"
        Me.procedureName.MinimumWidth = 6
        Me.procedureName.Name = "procedureName"
        Me.procedureName.ReadOnly = True
        Me.procedureName.Width = 400
        '
        'procedure_NoA
        '
        Me.procedure_NoA.HeaderText = "procedure_NoA"
        Me.procedure_NoA.Name = "procedure_NoA"
        Me.procedure_NoA.Visible = False
        '
        'ehtyg
        '
        Me.ehtyg.HeaderText = "ehtyg"
        Me.ehtyg.Name = "ehtyg"
        Me.ehtyg.Visible = False
        '
        'Eslob
        '
        Me.Eslob.HeaderText = "Eslob"
        Me.Eslob.Name = "Eslob"
        Me.Eslob.Visible = False
        '
        'Msool
        '
        Me.Msool.HeaderText = "Msool"
        Me.Msool.Name = "Msool"
        Me.Msool.Visible = False
        '
        'Modh
        '
        Me.Modh.HeaderText = "Modh"
        Me.Modh.Name = "Modh"
        Me.Modh.Visible = False
        '
        'chkProgram
        '
        Me.chkProgram.HeaderText = "اختر"
        Me.chkProgram.MinimumWidth = 6
        Me.chkProgram.Name = "chkProgram"
        Me.chkProgram.Width = 50
        '
        'DGV_kothMoasher
        '
        Me.DGV_kothMoasher.AllowUserToAddRows = False
        Me.DGV_kothMoasher.AllowUserToDeleteRows = False
        Me.DGV_kothMoasher.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_kothMoasher.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Kotah_Moasher_ID, Me.KOTH_Main_id, Me.Moashr_id, Me.Moashr_Rmz, Me.Title_Moashr})
        Me.DGV_kothMoasher.Location = New System.Drawing.Point(10, 203)
        Me.DGV_kothMoasher.Name = "DGV_kothMoasher"
        Me.DGV_kothMoasher.ReadOnly = True
        Me.DGV_kothMoasher.RowHeadersWidth = 51
        Me.DGV_kothMoasher.RowTemplate.Height = 26
        Me.DGV_kothMoasher.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_kothMoasher.Size = New System.Drawing.Size(790, 453)
        Me.DGV_kothMoasher.TabIndex = 45
        '
        'Kotah_Moasher_ID
        '
        Me.Kotah_Moasher_ID.HeaderText = "Kotah_Moasher_ID"
        Me.Kotah_Moasher_ID.Name = "Kotah_Moasher_ID"
        Me.Kotah_Moasher_ID.ReadOnly = True
        Me.Kotah_Moasher_ID.Visible = False
        '
        'KOTH_Main_id
        '
        Me.KOTH_Main_id.HeaderText = "KOTH_Main_id"
        Me.KOTH_Main_id.MinimumWidth = 6
        Me.KOTH_Main_id.Name = "KOTH_Main_id"
        Me.KOTH_Main_id.ReadOnly = True
        Me.KOTH_Main_id.Visible = False
        Me.KOTH_Main_id.Width = 125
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
        'Moashr_Rmz
        '
        Me.Moashr_Rmz.HeaderText = "رمز "
        Me.Moashr_Rmz.MinimumWidth = 6
        Me.Moashr_Rmz.Name = "Moashr_Rmz"
        Me.Moashr_Rmz.ReadOnly = True
        Me.Moashr_Rmz.Width = 80
        '
        'Title_Moashr
        '
        Me.Title_Moashr.HeaderText = "المؤشر"
        Me.Title_Moashr.MinimumWidth = 6
        Me.Title_Moashr.Name = "Title_Moashr"
        Me.Title_Moashr.ReadOnly = True
        Me.Title_Moashr.Width = 650
        '
        'ListBox_Koth_main
        '
        Me.ListBox_Koth_main.FormattingEnabled = True
        Me.ListBox_Koth_main.ItemHeight = 18
        Me.ListBox_Koth_main.Location = New System.Drawing.Point(19, 31)
        Me.ListBox_Koth_main.Name = "ListBox_Koth_main"
        Me.ListBox_Koth_main.Size = New System.Drawing.Size(375, 112)
        Me.ListBox_Koth_main.TabIndex = 44
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(38, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(160, 18)
        Me.Label7.TabIndex = 43
        Me.Label7.Text = "اختر الخطة المراد العمل عليها"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(13, 152)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(327, 22)
        Me.Label5.TabIndex = 42
        Me.Label5.Text = "اختر المؤشر لتظهر المبادرات والإجراءات المسجله له "
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Tajawal ExtraBold", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(827, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(603, 137)
        Me.Label1.TabIndex = 62
        Me.Label1.Text = "إضافة المبادرات والإجراءات لخطة التحسين والتطوير"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(829, 152)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(362, 22)
        Me.Label2.TabIndex = 65
        Me.Label2.Text = "اختر الإجراءات التي تريد إضافتها ثم إضغط على زر الحفظ  "
        '
        'Butt_save
        '
        Me.Butt_save.Image = My.Resources.Resources.Save_32x32
        Me.Butt_save.Location = New System.Drawing.Point(1195, 668)
        Me.Butt_save.Name = "Butt_save"
        Me.Butt_save.Size = New System.Drawing.Size(62, 36)
        Me.Butt_save.TabIndex = 63
        Me.Butt_save.Tag = "حفظ"
        Me.Butt_save.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(640, 179)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(111, 18)
        Me.Label3.TabIndex = 66
        Me.Label3.Text = "عدد مؤشرات الخطة"
        '
        'TxT_addMoashrat
        '
        Me.TxT_addMoashrat.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TxT_addMoashrat.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxT_addMoashrat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TxT_addMoashrat.Location = New System.Drawing.Point(756, 175)
        Me.TxT_addMoashrat.Name = "TxT_addMoashrat"
        Me.TxT_addMoashrat.ReadOnly = True
        Me.TxT_addMoashrat.Size = New System.Drawing.Size(44, 27)
        Me.TxT_addMoashrat.TabIndex = 67
        Me.TxT_addMoashrat.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxT_addProcedures
        '
        Me.TxT_addProcedures.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TxT_addProcedures.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxT_addProcedures.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TxT_addProcedures.Location = New System.Drawing.Point(1388, 173)
        Me.TxT_addProcedures.Name = "TxT_addProcedures"
        Me.TxT_addProcedures.ReadOnly = True
        Me.TxT_addProcedures.Size = New System.Drawing.Size(42, 27)
        Me.TxT_addProcedures.TabIndex = 69
        Me.TxT_addProcedures.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(1156, 179)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(229, 18)
        Me.Label4.TabIndex = 68
        Me.Label4.Text = "عدد المبادرات والإجراءات المسجلة للمؤشر"
        '
        'Cmb_Modah
        '
        Me.Cmb_Modah.FormattingEnabled = True
        Me.Cmb_Modah.Items.AddRange(New Object() {"فصل دراسي كامل", "عام دراسي كامل"})
        Me.Cmb_Modah.Location = New System.Drawing.Point(910, 674)
        Me.Cmb_Modah.Name = "Cmb_Modah"
        Me.Cmb_Modah.Size = New System.Drawing.Size(224, 26)
        Me.Cmb_Modah.TabIndex = 108
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(832, 678)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(65, 18)
        Me.Label6.TabIndex = 107
        Me.Label6.Text = "مدة الانجاز"
        '
        'ListMgalEshraf
        '
        Me.ListMgalEshraf.FormattingEnabled = True
        Me.ListMgalEshraf.ItemHeight = 18
        Me.ListMgalEshraf.Location = New System.Drawing.Point(611, 31)
        Me.ListMgalEshraf.Name = "ListMgalEshraf"
        Me.ListMgalEshraf.Size = New System.Drawing.Size(189, 112)
        Me.ListMgalEshraf.TabIndex = 111
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label8.Location = New System.Drawing.Point(611, 2)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(189, 24)
        Me.Label8.TabIndex = 112
        Me.Label8.Text = "فلترة حسب مجالات الاشراف"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListMgal
        '
        Me.ListMgal.FormattingEnabled = True
        Me.ListMgal.ItemHeight = 18
        Me.ListMgal.Location = New System.Drawing.Point(398, 31)
        Me.ListMgal.Name = "ListMgal"
        Me.ListMgal.Size = New System.Drawing.Size(207, 112)
        Me.ListMgal.TabIndex = 109
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label9.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label9.Location = New System.Drawing.Point(398, 2)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(207, 24)
        Me.Label9.TabIndex = 110
        Me.Label9.Text = "فلترة المؤشرات حسب المجال"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'F_AddProcedures
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1442, 737)
        Me.Controls.Add(Me.ListMgalEshraf)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ListMgal)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Cmb_Modah)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TxT_addProcedures)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TxT_addMoashrat)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Butt_save)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DGV_kothMoasher)
        Me.Controls.Add(Me.ListBox_Koth_main)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DGV_Procedures)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "F_AddProcedures"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.DGV_Procedures, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_kothMoasher, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DGV_Procedures As System.Windows.Forms.DataGridView
    Friend WithEvents DGV_kothMoasher As System.Windows.Forms.DataGridView
    Friend WithEvents ListBox_Koth_main As System.Windows.Forms.ListBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Butt_save As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Kotah_Moasher_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KOTH_Main_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Moashr_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Moashr_Rmz As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Title_Moashr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxT_addMoashrat As System.Windows.Forms.TextBox
    Friend WithEvents TxT_addProcedures As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Cmb_Modah As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Procedure_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents procedureName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents procedure_NoA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ehtyg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Eslob As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Msool As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Modh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents chkProgram As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ListMgalEshraf As System.Windows.Forms.ListBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ListMgal As System.Windows.Forms.ListBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
End Class
