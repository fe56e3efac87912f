<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_KotahAddMoashrat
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
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Tx_moadl = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxT_addMosher = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DGV_kotahMoashrat = New System.Windows.Forms.DataGridView()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Butt_deletALL = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.List_Report = New System.Windows.Forms.ListBox()
        Me.List_Kotah = New System.Windows.Forms.ListBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Btn_AddMoashrarReportToKotah = New System.Windows.Forms.Button()
        CType(Me.DGV_kotahMoashrat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(789, 111)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(223, 18)
        Me.Label7.TabIndex = 73
        Me.Label7.Text = "تكون الأولويه عال في حال كان الأداء اقل من "
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Tx_moadl
        '
        Me.Tx_moadl.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tx_moadl.Location = New System.Drawing.Point(1020, 107)
        Me.Tx_moadl.MaxLength = 5
        Me.Tx_moadl.Name = "Tx_moadl"
        Me.Tx_moadl.Size = New System.Drawing.Size(65, 26)
        Me.Tx_moadl.TabIndex = 72
        Me.Tx_moadl.Text = "60"
        Me.Tx_moadl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Calibri", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label6.Location = New System.Drawing.Point(24, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(1073, 57)
        Me.Label6.TabIndex = 69
        Me.Label6.Text = "إضافة المؤشرات للخطة المختارة "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(916, 244)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 18)
        Me.Label3.TabIndex = 68
        Me.Label3.Text = "عدد المؤشرات"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxT_addMosher
        '
        Me.TxT_addMosher.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxT_addMosher.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxT_addMosher.Location = New System.Drawing.Point(1004, 240)
        Me.TxT_addMosher.Name = "TxT_addMosher"
        Me.TxT_addMosher.ReadOnly = True
        Me.TxT_addMosher.Size = New System.Drawing.Size(93, 26)
        Me.TxT_addMosher.TabIndex = 67
        Me.TxT_addMosher.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 244)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(130, 18)
        Me.Label4.TabIndex = 63
        Me.Label4.Text = "مؤشرات الخطة المختارة"
        '
        'DGV_kotahMoashrat
        '
        Me.DGV_kotahMoashrat.AllowUserToAddRows = False
        Me.DGV_kotahMoashrat.AllowUserToDeleteRows = False
        Me.DGV_kotahMoashrat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_kotahMoashrat.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_kotahMoashrat.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_kotahMoashrat.Location = New System.Drawing.Point(24, 282)
        Me.DGV_kotahMoashrat.Name = "DGV_kotahMoashrat"
        Me.DGV_kotahMoashrat.ReadOnly = True
        Me.DGV_kotahMoashrat.RowHeadersWidth = 51
        Me.DGV_kotahMoashrat.RowTemplate.Height = 25
        Me.DGV_kotahMoashrat.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_kotahMoashrat.Size = New System.Drawing.Size(1078, 345)
        Me.DGV_kotahMoashrat.TabIndex = 62
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Butt_deletALL)
        Me.Panel1.Location = New System.Drawing.Point(23, 644)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1078, 57)
        Me.Panel1.TabIndex = 61
        '
        'Butt_deletALL
        '
        Me.Butt_deletALL.ForeColor = System.Drawing.Color.Red
        Me.Butt_deletALL.Image = My.Resources.Resources.Cancel_32x32
        Me.Butt_deletALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Butt_deletALL.Location = New System.Drawing.Point(855, 6)
        Me.Butt_deletALL.Name = "Butt_deletALL"
        Me.Butt_deletALL.Size = New System.Drawing.Size(204, 43)
        Me.Butt_deletALL.TabIndex = 42
        Me.Butt_deletALL.Text = "خذف جميع المؤشرات للخطة"
        Me.Butt_deletALL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Butt_deletALL.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 77)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(305, 24)
        Me.Label1.TabIndex = 60
        Me.Label1.Text = "اختر التقرير المراد توزيع مؤشراتة"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'List_Report
        '
        Me.List_Report.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.List_Report.FormattingEnabled = True
        Me.List_Report.ItemHeight = 18
        Me.List_Report.Location = New System.Drawing.Point(24, 106)
        Me.List_Report.Name = "List_Report"
        Me.List_Report.Size = New System.Drawing.Size(305, 112)
        Me.List_Report.TabIndex = 59
        '
        'List_Kotah
        '
        Me.List_Kotah.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.List_Kotah.FormattingEnabled = True
        Me.List_Kotah.ItemHeight = 18
        Me.List_Kotah.Location = New System.Drawing.Point(335, 106)
        Me.List_Kotah.Name = "List_Kotah"
        Me.List_Kotah.Size = New System.Drawing.Size(445, 112)
        Me.List_Kotah.TabIndex = 57
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.Location = New System.Drawing.Point(335, 77)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(445, 24)
        Me.Label5.TabIndex = 58
        Me.Label5.Text = "اختر الخطة المراد العمل عليها"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_AddMoashrarReportToKotah
        '
        Me.Btn_AddMoashrarReportToKotah.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_AddMoashrarReportToKotah.Image = My.Resources.Resources.Download_32x32
        Me.Btn_AddMoashrarReportToKotah.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_AddMoashrarReportToKotah.Location = New System.Drawing.Point(796, 153)
        Me.Btn_AddMoashrarReportToKotah.Name = "Btn_AddMoashrarReportToKotah"
        Me.Btn_AddMoashrarReportToKotah.Size = New System.Drawing.Size(295, 38)
        Me.Btn_AddMoashrarReportToKotah.TabIndex = 64
        Me.Btn_AddMoashrarReportToKotah.Text = "إضافة مؤشرات التقرير للخطة"
        Me.Btn_AddMoashrarReportToKotah.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_AddMoashrarReportToKotah.UseVisualStyleBackColor = True
        '
        'Frm_KotahAddMoashrat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1124, 712)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Tx_moadl)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxT_addMosher)
        Me.Controls.Add(Me.Btn_AddMoashrarReportToKotah)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DGV_kotahMoashrat)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.List_Report)
        Me.Controls.Add(Me.List_Kotah)
        Me.Controls.Add(Me.Label5)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Frm_KotahAddMoashrat"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.DGV_kotahMoashrat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label7 As Label
    Friend WithEvents Tx_moadl As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents TxT_addMosher As TextBox
    Friend WithEvents Btn_AddMoashrarReportToKotah As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents DGV_kotahMoashrat As DataGridView
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Butt_deletALL As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents List_Report As ListBox
    Friend WithEvents List_Kotah As ListBox
    Friend WithEvents Label5 As Label
End Class
