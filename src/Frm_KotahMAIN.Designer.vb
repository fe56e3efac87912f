<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_KotahMain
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
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.List_Kotah = New System.Windows.Forms.ListBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Btn_clear = New System.Windows.Forms.Button()
        Me.Cmb_Laval_NWTG = New System.Windows.Forms.ComboBox()
        Me.Btn_delet = New System.Windows.Forms.Button()
        Me.Btn_update = New System.Windows.Forms.Button()
        Me.Btn_save = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DP_Date_Koth = New System.Windows.Forms.DateTimePicker()
        Me.Cmb_Laval_ReportLast = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Tx_KOTH_Name = New System.Windows.Forms.TextBox()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.List_Kotah)
        Me.Panel2.Location = New System.Drawing.Point(20, 134)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(446, 273)
        Me.Panel2.TabIndex = 26
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(331, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 18)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "الخطط المسجلة"
        '
        'List_Kotah
        '
        Me.List_Kotah.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.List_Kotah.FormattingEnabled = True
        Me.List_Kotah.ItemHeight = 18
        Me.List_Kotah.Location = New System.Drawing.Point(13, 36)
        Me.List_Kotah.Name = "List_Kotah"
        Me.List_Kotah.Size = New System.Drawing.Size(417, 220)
        Me.List_Kotah.TabIndex = 20
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label6.Font = New System.Drawing.Font("Calibri", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.Location = New System.Drawing.Point(29, 31)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(899, 64)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "تسجيل خطط التحسين والتطوير"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Btn_clear)
        Me.Panel1.Controls.Add(Me.Cmb_Laval_NWTG)
        Me.Panel1.Controls.Add(Me.Btn_delet)
        Me.Panel1.Controls.Add(Me.Btn_update)
        Me.Panel1.Controls.Add(Me.Btn_save)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.DP_Date_Koth)
        Me.Panel1.Controls.Add(Me.Cmb_Laval_ReportLast)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Tx_KOTH_Name)
        Me.Panel1.Location = New System.Drawing.Point(479, 133)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(447, 274)
        Me.Panel1.TabIndex = 24
        '
        'Btn_clear
        '
        Me.Btn_clear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_clear.Image = My.Resources.Resources.Clear_32x32
        Me.Btn_clear.Location = New System.Drawing.Point(214, 212)
        Me.Btn_clear.Name = "Btn_clear"
        Me.Btn_clear.Size = New System.Drawing.Size(50, 35)
        Me.Btn_clear.TabIndex = 23
        Me.Btn_clear.UseVisualStyleBackColor = True
        '
        'Cmb_Laval_NWTG
        '
        Me.Cmb_Laval_NWTG.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cmb_Laval_NWTG.FormattingEnabled = True
        Me.Cmb_Laval_NWTG.Items.AddRange(New Object() {"التميز", "التقدم", "الانطلاق", "التهيئة"})
        Me.Cmb_Laval_NWTG.Location = New System.Drawing.Point(56, 106)
        Me.Cmb_Laval_NWTG.Name = "Cmb_Laval_NWTG"
        Me.Cmb_Laval_NWTG.Size = New System.Drawing.Size(163, 26)
        Me.Cmb_Laval_NWTG.TabIndex = 22
        '
        'Btn_delet
        '
        Me.Btn_delet.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_delet.Image = My.Resources.Resources.Cancel_32x32
        Me.Btn_delet.Location = New System.Drawing.Point(56, 212)
        Me.Btn_delet.Name = "Btn_delet"
        Me.Btn_delet.Size = New System.Drawing.Size(45, 35)
        Me.Btn_delet.TabIndex = 21
        Me.Btn_delet.UseVisualStyleBackColor = True
        '
        'Btn_update
        '
        Me.Btn_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_update.Image = My.Resources.Resources.Edit_32x32
        Me.Btn_update.Location = New System.Drawing.Point(107, 212)
        Me.Btn_update.Name = "Btn_update"
        Me.Btn_update.Size = New System.Drawing.Size(45, 35)
        Me.Btn_update.TabIndex = 20
        Me.Btn_update.UseVisualStyleBackColor = True
        '
        'Btn_save
        '
        Me.Btn_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_save.Image = My.Resources.Resources.Save_32x32
        Me.Btn_save.Location = New System.Drawing.Point(158, 212)
        Me.Btn_save.Name = "Btn_save"
        Me.Btn_save.Size = New System.Drawing.Size(50, 35)
        Me.Btn_save.TabIndex = 19
        Me.Btn_save.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(244, 154)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 18)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "تاريخ إعداد الخطة"
        '
        'DP_Date_Koth
        '
        Me.DP_Date_Koth.Location = New System.Drawing.Point(58, 150)
        Me.DP_Date_Koth.Name = "DP_Date_Koth"
        Me.DP_Date_Koth.Size = New System.Drawing.Size(166, 26)
        Me.DP_Date_Koth.TabIndex = 17
        '
        'Cmb_Laval_ReportLast
        '
        Me.Cmb_Laval_ReportLast.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cmb_Laval_ReportLast.FormattingEnabled = True
        Me.Cmb_Laval_ReportLast.Items.AddRange(New Object() {"التميز", "التقدم", "الانطلاق", "التهيئة"})
        Me.Cmb_Laval_ReportLast.Location = New System.Drawing.Point(56, 62)
        Me.Cmb_Laval_ReportLast.Name = "Cmb_Laval_ReportLast"
        Me.Cmb_Laval_ReportLast.Size = New System.Drawing.Size(163, 26)
        Me.Cmb_Laval_ReportLast.TabIndex = 16
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(232, 110)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(205, 18)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "مستوى  مجال نوتج التعلم في اخر تقرير"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(232, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(187, 18)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "المستوى العام  لآخر تقرير للمدرسة"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(339, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 18)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "مسمى الخطة "
        '
        'Tx_KOTH_Name
        '
        Me.Tx_KOTH_Name.Location = New System.Drawing.Point(58, 24)
        Me.Tx_KOTH_Name.Name = "Tx_KOTH_Name"
        Me.Tx_KOTH_Name.Size = New System.Drawing.Size(275, 26)
        Me.Tx_KOTH_Name.TabIndex = 0
        '
        'Frm_KotahMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(957, 435)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "Frm_KotahMain"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label5 As Label
    Friend WithEvents List_Kotah As ListBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Btn_clear As Button
    Friend WithEvents Cmb_Laval_NWTG As ComboBox
    Friend WithEvents Btn_delet As Button
    Friend WithEvents Btn_update As Button
    Friend WithEvents Btn_save As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents DP_Date_Koth As DateTimePicker
    Friend WithEvents Cmb_Laval_ReportLast As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Tx_KOTH_Name As TextBox
End Class
