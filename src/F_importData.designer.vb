<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_importData
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Cmb_PcName = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxT_code_pc = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxT_number_school = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Tajawal Medium", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label3.Location = New System.Drawing.Point(21, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(531, 64)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "جلب بيانات اشتراك المدرسة"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Cmb_PcName)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.TxT_code_pc)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.TxT_number_school)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(75, 127)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(425, 235)
        Me.Panel1.TabIndex = 30
        '
        'Cmb_PcName
        '
        Me.Cmb_PcName.FormattingEnabled = True
        Me.Cmb_PcName.Items.AddRange(New Object() {"الجهاز الرئيسي", "الجهاز الثاني", "الجهاز الثالث"})
        Me.Cmb_PcName.Location = New System.Drawing.Point(205, 183)
        Me.Cmb_PcName.Name = "Cmb_PcName"
        Me.Cmb_PcName.Size = New System.Drawing.Size(175, 29)
        Me.Cmb_PcName.TabIndex = 28
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(294, 155)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(86, 21)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "وصف الجهاز"
        '
        'TxT_code_pc
        '
        Me.TxT_code_pc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TxT_code_pc.Location = New System.Drawing.Point(32, 107)
        Me.TxT_code_pc.MaxLength = 200
        Me.TxT_code_pc.Name = "TxT_code_pc"
        Me.TxT_code_pc.ReadOnly = True
        Me.TxT_code_pc.Size = New System.Drawing.Size(348, 28)
        Me.TxT_code_pc.TabIndex = 26
        Me.TxT_code_pc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(307, 83)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 21)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "كود الجهاز"
        '
        'TxT_number_school
        '
        Me.TxT_number_school.Location = New System.Drawing.Point(181, 41)
        Me.TxT_number_school.MaxLength = 15
        Me.TxT_number_school.Name = "TxT_number_school"
        Me.TxT_number_school.Size = New System.Drawing.Size(199, 28)
        Me.TxT_number_school.TabIndex = 23
        Me.TxT_number_school.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(236, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 21)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "الرقم الوزاري للمدرسة"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(164, 378)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(291, 45)
        Me.Button2.TabIndex = 31
        Me.Button2.Text = " إرسال طلب  "
        Me.Button2.UseVisualStyleBackColor = True
        '
        'F_addPC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label3)
        Me.Font = New System.Drawing.Font("Tajawal", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "F_addPC"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Size = New System.Drawing.Size(574, 489)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label3 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label4 As Label
    Friend WithEvents TxT_code_pc As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TxT_number_school As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents Cmb_PcName As ComboBox
End Class
