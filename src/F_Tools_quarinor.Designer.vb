<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Tools_quarinor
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
        Me.Cmb_Tools = New System.Windows.Forms.ComboBox()
        Me.Btn_save = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.fkarh_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fkarh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fkarh_status = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.shwahd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Source = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Calibri", 25.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.Location = New System.Drawing.Point(39, 6)
        Me.Label3.Size = New System.Drawing.Size(783, 74)
        Me.Label3.Text = "أدوات التقويم الذاتي"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(740, 95)
        Me.Label1.Text = "الأداة"
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 1
        '
        'Cmb_Tools
        '
        Me.Cmb_Tools.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Tools.FormattingEnabled = True
        Me.Cmb_Tools.Location = New System.Drawing.Point(339, 92)
        Me.Cmb_Tools.Size = New System.Drawing.Size(390, 26)
        Me.Cmb_Tools.Name = "Cmb_Tools"
        Me.Cmb_Tools.TabIndex = 2
        '
        'Btn_save
        '
        Me.Btn_save.Image = My.Resources.Resources.Save_32x32
        Me.Btn_save.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_save.Location = New System.Drawing.Point(39, 87)
        Me.Btn_save.Size = New System.Drawing.Size(84, 36)
        Me.Btn_save.Text = "حفظ "
        Me.Btn_save.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_save.UseVisualStyleBackColor = True
        Me.Btn_save.Name = "Btn_save"
        Me.Btn_save.TabIndex = 3
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.fkarh_id, Me.fkarh, Me.fkarh_status, Me.shwahd, Me.Source})
        Me.DataGridView1.Location = New System.Drawing.Point(39, 135)
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(783, 380)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.TabIndex = 4
        '
        'fkarh_id
        '
        Me.fkarh_id.DataPropertyName = "fkarh_id"
        Me.fkarh_id.HeaderText = "fkarh_id"
        Me.fkarh_id.Visible = False
        Me.fkarh_id.Name = "fkarh_id"
        '
        'fkarh
        '
        Me.fkarh.DataPropertyName = "fkarh"
        Me.fkarh.HeaderText = "الفقرة"
        Me.fkarh.Width = 300
        Me.fkarh.ReadOnly = True
        Me.fkarh.Name = "fkarh"
        '
        'fkarh_status
        '
        Me.fkarh_status.DataPropertyName = "fkarh_status"
        Me.fkarh_status.HeaderText = "الحالة"
        Me.fkarh_status.Width = 120
        Me.fkarh_status.Name = "fkarh_status"
        '
        'shwahd
        '
        Me.shwahd.DataPropertyName = "shwahd"
        Me.shwahd.HeaderText = "الشواهد"
        Me.shwahd.Width = 200
        Me.shwahd.Name = "shwahd"
        '
        'Source
        '
        Me.Source.DataPropertyName = "Source"
        Me.Source.HeaderText = "المصدر"
        Me.Source.Width = 120
        Me.Source.Name = "Source"
        '
        'F_Tools_quarinor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(861, 542)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Cmb_Tools)
        Me.Controls.Add(Me.Btn_save)
        Me.Controls.Add(Me.DataGridView1)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.Name = "F_Tools_quarinor"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "أدوات التقويم الذاتي"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Cmb_Tools As ComboBox
    Friend WithEvents Btn_save As Button
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents fkarh_id As DataGridViewTextBoxColumn
    Friend WithEvents fkarh As DataGridViewTextBoxColumn
    Friend WithEvents fkarh_status As DataGridViewTextBoxColumn
    Friend WithEvents shwahd As DataGridViewTextBoxColumn
    Friend WithEvents Source As DataGridViewTextBoxColumn
End Class
