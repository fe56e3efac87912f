<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Emp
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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxT_empName = New System.Windows.Forms.TextBox()
        Me.Cmb_empJob = New System.Windows.Forms.ComboBox()
        Me.emp_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.empName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.empJob = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Butt_update = New System.Windows.Forms.Button()
        Me.Butt_delet = New System.Windows.Forms.Button()
        Me.Butt_clear = New System.Windows.Forms.Button()
        Me.Btn_save = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.emp_id, Me.empName, Me.empJob})
        Me.DataGridView1.Location = New System.Drawing.Point(39, 229)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(515, 248)
        Me.DataGridView1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(441, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 18)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "الاسم "
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Butt_update)
        Me.Panel1.Controls.Add(Me.Butt_delet)
        Me.Panel1.Controls.Add(Me.Butt_clear)
        Me.Panel1.Controls.Add(Me.Btn_save)
        Me.Panel1.Controls.Add(Me.Cmb_empJob)
        Me.Panel1.Controls.Add(Me.TxT_empName)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(39, 86)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(515, 137)
        Me.Panel1.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(441, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 18)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "الوظيفة "
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Calibri", 25.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.Location = New System.Drawing.Point(39, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(515, 74)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "شاشة بيانات الموظفين"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxT_empName
        '
        Me.TxT_empName.Location = New System.Drawing.Point(30, 13)
        Me.TxT_empName.Name = "TxT_empName"
        Me.TxT_empName.Size = New System.Drawing.Size(390, 26)
        Me.TxT_empName.TabIndex = 5
        '
        'Cmb_empJob
        '
        Me.Cmb_empJob.FormattingEnabled = True
        Me.Cmb_empJob.Items.AddRange(New Object() {"معلم", "مدير المدرسة", "وكيل الشؤون التعليمية", "وكيل شؤون الطلاب", "موجة طلابي", "رائد نشاط", "مساعد إداري ", "إداري", "كاتب", "مستخدم"})
        Me.Cmb_empJob.Location = New System.Drawing.Point(267, 47)
        Me.Cmb_empJob.Name = "Cmb_empJob"
        Me.Cmb_empJob.Size = New System.Drawing.Size(153, 26)
        Me.Cmb_empJob.TabIndex = 6
        '
        'emp_id
        '
        Me.emp_id.DataPropertyName = "emp_id"
        Me.emp_id.HeaderText = "emp_id"
        Me.emp_id.Name = "emp_id"
        Me.emp_id.ReadOnly = True
        Me.emp_id.Visible = False
        '
        'empName
        '
        Me.empName.DataPropertyName = "empName"
        Me.empName.HeaderText = "الاسم"
        Me.empName.Name = "empName"
        Me.empName.ReadOnly = True
        Me.empName.Width = 350
        '
        'empJob
        '
        Me.empJob.DataPropertyName = "empJob"
        Me.empJob.HeaderText = "الوظيفة"
        Me.empJob.Name = "empJob"
        Me.empJob.ReadOnly = True
        '
        'Butt_update
        '
        Me.Butt_update.Image = My.Resources.Resources.Edit_32x32
        Me.Butt_update.Location = New System.Drawing.Point(91, 89)
        Me.Butt_update.Name = "Butt_update"
        Me.Butt_update.Size = New System.Drawing.Size(53, 36)
        Me.Butt_update.TabIndex = 109
        Me.Butt_update.Tag = "تعديل"
        Me.Butt_update.UseVisualStyleBackColor = True
        '
        'Butt_delet
        '
        Me.Butt_delet.Image = My.Resources.Resources.Cancel_32x32
        Me.Butt_delet.Location = New System.Drawing.Point(30, 89)
        Me.Butt_delet.Name = "Butt_delet"
        Me.Butt_delet.Size = New System.Drawing.Size(55, 36)
        Me.Butt_delet.TabIndex = 108
        Me.Butt_delet.UseVisualStyleBackColor = True
        '
        'Butt_clear
        '
        Me.Butt_clear.Image = My.Resources.Resources.Clear_32x32
        Me.Butt_clear.Location = New System.Drawing.Point(267, 89)
        Me.Butt_clear.Name = "Butt_clear"
        Me.Butt_clear.Size = New System.Drawing.Size(53, 36)
        Me.Butt_clear.TabIndex = 107
        Me.Butt_clear.UseVisualStyleBackColor = True
        '
        'Btn_save
        '
        Me.Btn_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_save.Image = My.Resources.Resources.Save_32x32
        Me.Btn_save.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_save.Location = New System.Drawing.Point(148, 89)
        Me.Btn_save.Name = "Btn_save"
        Me.Btn_save.Size = New System.Drawing.Size(84, 36)
        Me.Btn_save.TabIndex = 106
        Me.Btn_save.Tag = "حفظ"
        Me.Btn_save.Text = "حفظ "
        Me.Btn_save.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_save.UseVisualStyleBackColor = True
        '
        'F_Emp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(581, 502)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.Name = "F_Emp"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "إضافة الموظفين"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Label1 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Cmb_empJob As ComboBox
    Friend WithEvents TxT_empName As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents emp_id As DataGridViewTextBoxColumn
    Friend WithEvents empName As DataGridViewTextBoxColumn
    Friend WithEvents empJob As DataGridViewTextBoxColumn
    Friend WithEvents Butt_update As Button
    Friend WithEvents Butt_delet As Button
    Friend WithEvents Butt_clear As Button
    Friend WithEvents Btn_save As Button
End Class
