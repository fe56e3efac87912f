<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_newOrder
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
        Me.Btn_sent = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Cmb_almarhala = New System.Windows.Forms.ComboBox()
        Me.TxT_school_n = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxT_number_school = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxT_mobile = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxT_manager = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxT_city = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxT_code_pc = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Cmb_Bnin_BnaT = New System.Windows.Forms.ComboBox()
        Me.Tx_app_price = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Tajawal Medium", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label3.Location = New System.Drawing.Point(18, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(531, 64)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "إرسال طلب الاشتراك بالبرنامج"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_sent
        '
        Me.Btn_sent.Location = New System.Drawing.Point(90, 364)
        Me.Btn_sent.Name = "Btn_sent"
        Me.Btn_sent.Size = New System.Drawing.Size(342, 40)
        Me.Btn_sent.TabIndex = 18
        Me.Btn_sent.Text = "إرسال الطلب"
        Me.Btn_sent.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(387, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 21)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "المدرسة"
        '
        'Cmb_almarhala
        '
        Me.Cmb_almarhala.FormattingEnabled = True
        Me.Cmb_almarhala.Items.AddRange(New Object() {"الابتدائية", "المتوسطة", "الثانوية"})
        Me.Cmb_almarhala.Location = New System.Drawing.Point(232, 64)
        Me.Cmb_almarhala.Name = "Cmb_almarhala"
        Me.Cmb_almarhala.Size = New System.Drawing.Size(146, 29)
        Me.Cmb_almarhala.TabIndex = 20
        '
        'TxT_school_n
        '
        Me.TxT_school_n.Location = New System.Drawing.Point(56, 24)
        Me.TxT_school_n.Name = "TxT_school_n"
        Me.TxT_school_n.Size = New System.Drawing.Size(322, 28)
        Me.TxT_school_n.TabIndex = 21
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(385, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 21)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "المرحلة"
        '
        'TxT_number_school
        '
        Me.TxT_number_school.Location = New System.Drawing.Point(242, 147)
        Me.TxT_number_school.MaxLength = 15
        Me.TxT_number_school.Name = "TxT_number_school"
        Me.TxT_number_school.Size = New System.Drawing.Size(127, 28)
        Me.TxT_number_school.TabIndex = 24
        Me.TxT_number_school.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(375, 151)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 21)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "الرقم الوزاري  "
        '
        'TxT_mobile
        '
        Me.TxT_mobile.Location = New System.Drawing.Point(56, 214)
        Me.TxT_mobile.MaxLength = 15
        Me.TxT_mobile.Name = "TxT_mobile"
        Me.TxT_mobile.Size = New System.Drawing.Size(314, 28)
        Me.TxT_mobile.TabIndex = 26
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(376, 217)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 21)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "رقم الجوال "
        '
        'TxT_manager
        '
        Me.TxT_manager.Location = New System.Drawing.Point(56, 253)
        Me.TxT_manager.Name = "TxT_manager"
        Me.TxT_manager.Size = New System.Drawing.Size(314, 28)
        Me.TxT_manager.TabIndex = 30
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(376, 256)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(115, 21)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "مدير / ة المدرسة"
        '
        'TxT_city
        '
        Me.TxT_city.Location = New System.Drawing.Point(55, 112)
        Me.TxT_city.Name = "TxT_city"
        Me.TxT_city.Size = New System.Drawing.Size(314, 28)
        Me.TxT_city.TabIndex = 28
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(375, 115)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(55, 21)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "المدينة"
        '
        'TxT_code_pc
        '
        Me.TxT_code_pc.ForeColor = System.Drawing.Color.Blue
        Me.TxT_code_pc.Location = New System.Drawing.Point(56, 319)
        Me.TxT_code_pc.Name = "TxT_code_pc"
        Me.TxT_code_pc.ReadOnly = True
        Me.TxT_code_pc.Size = New System.Drawing.Size(412, 28)
        Me.TxT_code_pc.TabIndex = 32
        Me.TxT_code_pc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Green
        Me.Label8.Location = New System.Drawing.Point(384, 293)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(74, 21)
        Me.Label8.TabIndex = 31
        Me.Label8.Text = "كود الجهاز"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Tx_app_price)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Cmb_Bnin_BnaT)
        Me.Panel1.Controls.Add(Me.TxT_code_pc)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.TxT_manager)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.TxT_city)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.TxT_mobile)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.TxT_number_school)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.TxT_school_n)
        Me.Panel1.Controls.Add(Me.Cmb_almarhala)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Btn_sent)
        Me.Panel1.Font = New System.Drawing.Font("Tajawal Medium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Panel1.Location = New System.Drawing.Point(18, 80)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(531, 428)
        Me.Panel1.TabIndex = 33
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tajawal Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Red
        Me.Label10.Location = New System.Drawing.Point(41, 180)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(353, 16)
        Me.Label10.TabIndex = 35
        Me.Label10.Text = "الرقم الوزاري يجب أن يكون صحيح 100% من اجل حفظ حقوق المدرسة"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(167, 67)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(55, 21)
        Me.Label9.TabIndex = 34
        Me.Label9.Text = "الجنس"
        '
        'Cmb_Bnin_BnaT
        '
        Me.Cmb_Bnin_BnaT.FormattingEnabled = True
        Me.Cmb_Bnin_BnaT.Items.AddRange(New Object() {"بنين", "بنات"})
        Me.Cmb_Bnin_BnaT.Location = New System.Drawing.Point(57, 64)
        Me.Cmb_Bnin_BnaT.Name = "Cmb_Bnin_BnaT"
        Me.Cmb_Bnin_BnaT.Size = New System.Drawing.Size(103, 29)
        Me.Cmb_Bnin_BnaT.TabIndex = 33
        '
        'Tx_app_price
        '
        Me.Tx_app_price.Location = New System.Drawing.Point(55, 146)
        Me.Tx_app_price.MaxLength = 15
        Me.Tx_app_price.Name = "Tx_app_price"
        Me.Tx_app_price.Size = New System.Drawing.Size(75, 28)
        Me.Tx_app_price.TabIndex = 37
        Me.Tx_app_price.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(136, 150)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(102, 21)
        Me.Label11.TabIndex = 36
        Me.Label11.Text = "سعر الاشتراك"
        '
        'F_newOrder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label3)
        Me.Font = New System.Drawing.Font("Tajawal Medium", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "F_newOrder"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Size = New System.Drawing.Size(573, 525)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label3 As Label
    Friend WithEvents Btn_sent As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Cmb_almarhala As ComboBox
    Friend WithEvents TxT_school_n As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TxT_number_school As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents TxT_mobile As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents TxT_manager As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents TxT_city As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents TxT_code_pc As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label9 As Label
    Friend WithEvents Cmb_Bnin_BnaT As ComboBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Tx_app_price As TextBox
    Friend WithEvents Label11 As Label
End Class
