<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_SchoolAccStd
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
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ListBox_Mgal = New System.Windows.Forms.ListBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ListBox_miyar = New System.Windows.Forms.ListBox()
        Me.Btn_save = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Moashr_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Rmz = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.name_m_a_m = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.school_kas = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Calibri", 25.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.Location = New System.Drawing.Point(39, 6)
        Me.Label3.Size = New System.Drawing.Size(783, 74)
        Me.Label3.Text = "التعديل على معايير الإعتماد المدرسي"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(740, 90)
        Me.Label1.Text = "المجال"
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 1
        '
        'ListBox_Mgal
        '
        Me.ListBox_Mgal.FormattingEnabled = True
        Me.ListBox_Mgal.ItemHeight = 18
        Me.ListBox_Mgal.Location = New System.Drawing.Point(559, 112)
        Me.ListBox_Mgal.Size = New System.Drawing.Size(263, 148)
        Me.ListBox_Mgal.Name = "ListBox_Mgal"
        Me.ListBox_Mgal.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(500, 90)
        Me.Label2.Text = "المعيار"
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 3
        '
        'ListBox_miyar
        '
        Me.ListBox_miyar.FormattingEnabled = True
        Me.ListBox_miyar.ItemHeight = 18
        Me.ListBox_miyar.Location = New System.Drawing.Point(139, 112)
        Me.ListBox_miyar.Size = New System.Drawing.Size(410, 148)
        Me.ListBox_miyar.Name = "ListBox_miyar"
        Me.ListBox_miyar.TabIndex = 4
        '
        'Btn_save
        '
        Me.Btn_save.Image = My.Resources.Resources.Save_32x32
        Me.Btn_save.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_save.Location = New System.Drawing.Point(39, 112)
        Me.Btn_save.Size = New System.Drawing.Size(84, 36)
        Me.Btn_save.Text = "حفظ "
        Me.Btn_save.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_save.UseVisualStyleBackColor = True
        Me.Btn_save.Name = "Btn_save"
        Me.Btn_save.TabIndex = 5
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Moashr_id, Me.Rmz, Me.name_m_a_m, Me.school_kas})
        Me.DataGridView1.Location = New System.Drawing.Point(39, 270)
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(783, 250)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.TabIndex = 6
        '
        'Moashr_id
        '
        Me.Moashr_id.DataPropertyName = "Moashr_id"
        Me.Moashr_id.HeaderText = "Moashr_id"
        Me.Moashr_id.Visible = False
        Me.Moashr_id.Name = "Moashr_id"
        '
        'Rmz
        '
        Me.Rmz.DataPropertyName = "Rmz"
        Me.Rmz.HeaderText = "الرمز"
        Me.Rmz.Width = 80
        Me.Rmz.Name = "Rmz"
        '
        'name_m_a_m
        '
        Me.name_m_a_m.DataPropertyName = "name_m_a_m"
        Me.name_m_a_m.HeaderText = "المؤشر"
        Me.name_m_a_m.Width = 520
        Me.name_m_a_m.Name = "name_m_a_m"
        '
        'school_kas
        '
        Me.school_kas.DataPropertyName = "school_kas"
        Me.school_kas.HeaderText = "خاص بالمدرسة"
        Me.school_kas.Width = 110
        Me.school_kas.Name = "school_kas"
        '
        'F_SchoolAccStd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(861, 542)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ListBox_Mgal)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ListBox_miyar)
        Me.Controls.Add(Me.Btn_save)
        Me.Controls.Add(Me.DataGridView1)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.Name = "F_SchoolAccStd"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "التعديل على معايير الإعتماد المدرسي"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents ListBox_Mgal As ListBox
    Friend WithEvents Label2 As Label
    Friend WithEvents ListBox_miyar As ListBox
    Friend WithEvents Btn_save As Button
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Moashr_id As DataGridViewTextBoxColumn
    Friend WithEvents Rmz As DataGridViewTextBoxColumn
    Friend WithEvents name_m_a_m As DataGridViewTextBoxColumn
    Friend WithEvents school_kas As DataGridViewCheckBoxColumn
End Class
