<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Elements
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
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Cmb_MJAL_Eshraf = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxT_ElementName = New System.Windows.Forms.TextBox()
        Me.Butt_update = New System.Windows.Forms.Button()
        Me.Butt_delet = New System.Windows.Forms.Button()
        Me.Butt_clear = New System.Windows.Forms.Button()
        Me.Btn_save = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Elament_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ElementName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Calibri", 25.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.Location = New System.Drawing.Point(39, 6)
        Me.Label3.Size = New System.Drawing.Size(515, 74)
        Me.Label3.Text = "عناصر مجالات الإشراف"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(441, 92)
        Me.Label4.Text = "مجال الإشراف"
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 1
        '
        'Cmb_MJAL_Eshraf
        '
        Me.Cmb_MJAL_Eshraf.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_MJAL_Eshraf.FormattingEnabled = True
        Me.Cmb_MJAL_Eshraf.Location = New System.Drawing.Point(39, 89)
        Me.Cmb_MJAL_Eshraf.Size = New System.Drawing.Size(390, 26)
        Me.Cmb_MJAL_Eshraf.Name = "Cmb_MJAL_Eshraf"
        Me.Cmb_MJAL_Eshraf.TabIndex = 2
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Butt_update)
        Me.Panel1.Controls.Add(Me.Butt_delet)
        Me.Panel1.Controls.Add(Me.Butt_clear)
        Me.Panel1.Controls.Add(Me.Btn_save)
        Me.Panel1.Controls.Add(Me.TxT_ElementName)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(39, 126)
        Me.Panel1.Size = New System.Drawing.Size(515, 100)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(441, 16)
        Me.Label1.Text = "اسم العنصر"
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 4
        '
        'TxT_ElementName
        '
        Me.TxT_ElementName.Location = New System.Drawing.Point(30, 13)
        Me.TxT_ElementName.Size = New System.Drawing.Size(390, 26)
        Me.TxT_ElementName.Name = "TxT_ElementName"
        Me.TxT_ElementName.TabIndex = 5
        '
        'Butt_update
        '
        Me.Butt_update.Image = My.Resources.Resources.Edit_32x32
        Me.Butt_update.Location = New System.Drawing.Point(91, 52)
        Me.Butt_update.Size = New System.Drawing.Size(53, 36)
        Me.Butt_update.UseVisualStyleBackColor = True
        Me.Butt_update.Name = "Butt_update"
        Me.Butt_update.TabIndex = 6
        '
        'Butt_delet
        '
        Me.Butt_delet.Image = My.Resources.Resources.Cancel_32x32
        Me.Butt_delet.Location = New System.Drawing.Point(30, 52)
        Me.Butt_delet.Size = New System.Drawing.Size(53, 36)
        Me.Butt_delet.UseVisualStyleBackColor = True
        Me.Butt_delet.Name = "Butt_delet"
        Me.Butt_delet.TabIndex = 7
        '
        'Butt_clear
        '
        Me.Butt_clear.Image = My.Resources.Resources.Clear_32x32
        Me.Butt_clear.Location = New System.Drawing.Point(267, 52)
        Me.Butt_clear.Size = New System.Drawing.Size(53, 36)
        Me.Butt_clear.UseVisualStyleBackColor = True
        Me.Butt_clear.Name = "Butt_clear"
        Me.Butt_clear.TabIndex = 8
        '
        'Btn_save
        '
        Me.Btn_save.Image = My.Resources.Resources.Save_32x32
        Me.Btn_save.Location = New System.Drawing.Point(148, 52)
        Me.Btn_save.Size = New System.Drawing.Size(84, 36)
        Me.Btn_save.UseVisualStyleBackColor = True
        Me.Btn_save.Text = "حفظ "
        Me.Btn_save.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_save.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_save.Name = "Btn_save"
        Me.Btn_save.TabIndex = 9
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Elament_id, Me.ElementName})
        Me.DataGridView1.Location = New System.Drawing.Point(39, 232)
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(515, 285)
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.TabIndex = 10
        '
        'Elament_id
        '
        Me.Elament_id.DataPropertyName = "Elament_id"
        Me.Elament_id.HeaderText = "Elament_id"
        Me.Elament_id.Visible = False
        Me.Elament_id.Name = "Elament_id"
        '
        'ElementName
        '
        Me.ElementName.DataPropertyName = "ElementName"
        Me.ElementName.HeaderText = "العنصر"
        Me.ElementName.Width = 450
        Me.ElementName.Name = "ElementName"
        '
        'Frm_Elements
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(581, 542)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Cmb_MJAL_Eshraf)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.Name = "Frm_Elements"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "عناصر مجالات الإشراف"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Cmb_MJAL_Eshraf As ComboBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents TxT_ElementName As TextBox
    Friend WithEvents Butt_update As Button
    Friend WithEvents Butt_delet As Button
    Friend WithEvents Butt_clear As Button
    Friend WithEvents Btn_save As Button
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Elament_id As DataGridViewTextBoxColumn
    Friend WithEvents ElementName As DataGridViewTextBoxColumn
End Class
