<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_School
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
        Me.Comb_almrhalah = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TxT_manager_mobile = New System.Windows.Forms.TextBox()
        Me.TxT_manager_Tkss = New System.Windows.Forms.TextBox()
        Me.TxT_manager_year_manager = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TxT_manager_year_Talem = New System.Windows.Forms.TextBox()
        Me.TxT_address = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TxT_school_email = New System.Windows.Forms.TextBox()
        Me.Comb_mstgl_moshtrk = New System.Windows.Forms.ComboBox()
        Me.Comb_NoA_Building = New System.Windows.Forms.ComboBox()
        Me.Comb_NoA_school = New System.Windows.Forms.ComboBox()
        Me.Comb_sex_school = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TxT_manager_name = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TxT_manager_Moahl = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Tx_NameSchoolMoshtrk = New System.Windows.Forms.TextBox()
        Me.Cmb_mstgl_moshtrk_edarh = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TxT_SLTAT_School = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxT_mktabTalim = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxT_edartTalim = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxT_number_wzarh = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxT_schoolName = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Butt_print = New System.Windows.Forms.Button()
        Me.Butt_save = New System.Windows.Forms.Button()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Comb_almrhalah
        '
        Me.Comb_almrhalah.FormattingEnabled = True
        Me.Comb_almrhalah.Items.AddRange(New Object() {"الابتدائية", "المتوسطة", "الثانوية"})
        Me.Comb_almrhalah.Location = New System.Drawing.Point(315, 125)
        Me.Comb_almrhalah.Name = "Comb_almrhalah"
        Me.Comb_almrhalah.Size = New System.Drawing.Size(160, 26)
        Me.Comb_almrhalah.TabIndex = 5
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(528, 417)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(58, 18)
        Me.Label19.TabIndex = 42
        Me.Label19.Text = "التخصص"
        '
        'TxT_manager_mobile
        '
        Me.TxT_manager_mobile.Location = New System.Drawing.Point(183, 467)
        Me.TxT_manager_mobile.Name = "TxT_manager_mobile"
        Me.TxT_manager_mobile.Size = New System.Drawing.Size(166, 26)
        Me.TxT_manager_mobile.TabIndex = 20
        Me.TxT_manager_mobile.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxT_manager_Tkss
        '
        Me.TxT_manager_Tkss.Location = New System.Drawing.Point(335, 414)
        Me.TxT_manager_Tkss.Name = "TxT_manager_Tkss"
        Me.TxT_manager_Tkss.Size = New System.Drawing.Size(175, 26)
        Me.TxT_manager_Tkss.TabIndex = 17
        '
        'TxT_manager_year_manager
        '
        Me.TxT_manager_year_manager.Location = New System.Drawing.Point(455, 467)
        Me.TxT_manager_year_manager.Name = "TxT_manager_year_manager"
        Me.TxT_manager_year_manager.Size = New System.Drawing.Size(76, 26)
        Me.TxT_manager_year_manager.TabIndex = 19
        Me.TxT_manager_year_manager.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(809, 317)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(83, 18)
        Me.Label18.TabIndex = 40
        Me.Label18.Text = "عنوان المدرسة"
        '
        'TxT_manager_year_Talem
        '
        Me.TxT_manager_year_Talem.Location = New System.Drawing.Point(716, 467)
        Me.TxT_manager_year_Talem.Name = "TxT_manager_year_Talem"
        Me.TxT_manager_year_Talem.Size = New System.Drawing.Size(75, 26)
        Me.TxT_manager_year_Talem.TabIndex = 18
        Me.TxT_manager_year_Talem.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxT_address
        '
        Me.TxT_address.Location = New System.Drawing.Point(28, 314)
        Me.TxT_address.Name = "TxT_address"
        Me.TxT_address.Size = New System.Drawing.Size(763, 26)
        Me.TxT_address.TabIndex = 14
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(484, 272)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(87, 18)
        Me.Label17.TabIndex = 38
        Me.Label17.Text = "البريد الإلكتروني"
        '
        'TxT_school_email
        '
        Me.TxT_school_email.Location = New System.Drawing.Point(28, 269)
        Me.TxT_school_email.Name = "TxT_school_email"
        Me.TxT_school_email.Size = New System.Drawing.Size(438, 26)
        Me.TxT_school_email.TabIndex = 13
        '
        'Comb_mstgl_moshtrk
        '
        Me.Comb_mstgl_moshtrk.FormattingEnabled = True
        Me.Comb_mstgl_moshtrk.Items.AddRange(New Object() {"مستقلة", "مشترك أساسي", "مشترك فرعي"})
        Me.Comb_mstgl_moshtrk.Location = New System.Drawing.Point(315, 170)
        Me.Comb_mstgl_moshtrk.Name = "Comb_mstgl_moshtrk"
        Me.Comb_mstgl_moshtrk.Size = New System.Drawing.Size(175, 26)
        Me.Comb_mstgl_moshtrk.TabIndex = 8
        '
        'Comb_NoA_Building
        '
        Me.Comb_NoA_Building.FormattingEnabled = True
        Me.Comb_NoA_Building.Items.AddRange(New Object() {"حكومي", "مستأجر"})
        Me.Comb_NoA_Building.Location = New System.Drawing.Point(28, 170)
        Me.Comb_NoA_Building.Name = "Comb_NoA_Building"
        Me.Comb_NoA_Building.Size = New System.Drawing.Size(164, 26)
        Me.Comb_NoA_Building.TabIndex = 9
        '
        'Comb_NoA_school
        '
        Me.Comb_NoA_school.FormattingEnabled = True
        Me.Comb_NoA_school.Items.AddRange(New Object() {"نهاري", "مسائي"})
        Me.Comb_NoA_school.Location = New System.Drawing.Point(651, 175)
        Me.Comb_NoA_school.Name = "Comb_NoA_school"
        Me.Comb_NoA_school.Size = New System.Drawing.Size(140, 26)
        Me.Comb_NoA_school.TabIndex = 7
        '
        'Comb_sex_school
        '
        Me.Comb_sex_school.FormattingEnabled = True
        Me.Comb_sex_school.Items.AddRange(New Object() {"بنين", "بنات"})
        Me.Comb_sex_school.Location = New System.Drawing.Point(28, 121)
        Me.Comb_sex_school.Name = "Comb_sex_school"
        Me.Comb_sex_school.Size = New System.Drawing.Size(170, 26)
        Me.Comb_sex_school.TabIndex = 6
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(358, 467)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(63, 18)
        Me.Label16.TabIndex = 32
        Me.Label16.Text = "رقم الجوال"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(549, 467)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(111, 18)
        Me.Label15.TabIndex = 30
        Me.Label15.Text = "سنوات الخبرة كمدير"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(811, 467)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(132, 18)
        Me.Label14.TabIndex = 28
        Me.Label14.Text = " سنوات الخبرة في التعليم"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(809, 372)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(78, 18)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "مدير المدرسة"
        '
        'TxT_manager_name
        '
        Me.TxT_manager_name.Location = New System.Drawing.Point(335, 369)
        Me.TxT_manager_name.Name = "TxT_manager_name"
        Me.TxT_manager_name.Size = New System.Drawing.Size(456, 26)
        Me.TxT_manager_name.TabIndex = 15
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(809, 417)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 18)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "المؤهل"
        '
        'TxT_manager_Moahl
        '
        Me.TxT_manager_Moahl.Location = New System.Drawing.Point(616, 414)
        Me.TxT_manager_Moahl.Name = "TxT_manager_Moahl"
        Me.TxT_manager_Moahl.Size = New System.Drawing.Size(175, 26)
        Me.TxT_manager_Moahl.TabIndex = 16
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tajawal ExtraBold", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(431, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(203, 40)
        Me.Label1.TabIndex = 44
        Me.Label1.Text = "بيانات المدرسة"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(809, 269)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 18)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "سلطة المدرسة"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.Tx_NameSchoolMoshtrk)
        Me.Panel2.Controls.Add(Me.Cmb_mstgl_moshtrk_edarh)
        Me.Panel2.Controls.Add(Me.Label20)
        Me.Panel2.Controls.Add(Me.Comb_almrhalah)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.TxT_manager_mobile)
        Me.Panel2.Controls.Add(Me.TxT_manager_Tkss)
        Me.Panel2.Controls.Add(Me.TxT_manager_year_manager)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.TxT_manager_year_Talem)
        Me.Panel2.Controls.Add(Me.TxT_address)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.TxT_school_email)
        Me.Panel2.Controls.Add(Me.Comb_mstgl_moshtrk)
        Me.Panel2.Controls.Add(Me.Comb_NoA_Building)
        Me.Panel2.Controls.Add(Me.Comb_NoA_school)
        Me.Panel2.Controls.Add(Me.Comb_sex_school)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.TxT_manager_name)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.TxT_manager_Moahl)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.TxT_SLTAT_School)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.TxT_mktabTalim)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.TxT_edartTalim)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.TxT_number_wzarh)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.TxT_schoolName)
        Me.Panel2.Location = New System.Drawing.Point(33, 77)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(996, 519)
        Me.Panel2.TabIndex = 46
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(477, 220)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(169, 18)
        Me.Label21.TabIndex = 47
        Me.Label21.Text = "اسم المدرسة المشتركة في الإدارة"
        '
        'Tx_NameSchoolMoshtrk
        '
        Me.Tx_NameSchoolMoshtrk.Location = New System.Drawing.Point(181, 216)
        Me.Tx_NameSchoolMoshtrk.Name = "Tx_NameSchoolMoshtrk"
        Me.Tx_NameSchoolMoshtrk.Size = New System.Drawing.Size(285, 26)
        Me.Tx_NameSchoolMoshtrk.TabIndex = 11
        '
        'Cmb_mstgl_moshtrk_edarh
        '
        Me.Cmb_mstgl_moshtrk_edarh.FormattingEnabled = True
        Me.Cmb_mstgl_moshtrk_edarh.Items.AddRange(New Object() {"مستقلة", "مشتركة", ""})
        Me.Cmb_mstgl_moshtrk_edarh.Location = New System.Drawing.Point(651, 217)
        Me.Cmb_mstgl_moshtrk_edarh.Name = "Cmb_mstgl_moshtrk_edarh"
        Me.Cmb_mstgl_moshtrk_edarh.Size = New System.Drawing.Size(140, 26)
        Me.Cmb_mstgl_moshtrk_edarh.TabIndex = 10
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(809, 224)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(94, 18)
        Me.Label20.TabIndex = 44
        Me.Label20.Text = "إستقلالية الإدارة "
        '
        'TxT_SLTAT_School
        '
        Me.TxT_SLTAT_School.Location = New System.Drawing.Point(616, 266)
        Me.TxT_SLTAT_School.Name = "TxT_SLTAT_School"
        Me.TxT_SLTAT_School.Size = New System.Drawing.Size(175, 26)
        Me.TxT_SLTAT_School.TabIndex = 12
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(210, 173)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(59, 18)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "نوع المبنى"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(508, 177)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(97, 18)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "مستقلة / مشتركة"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(201, 125)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(83, 18)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "جنس المدرسة"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(809, 73)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(69, 18)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "إدارة التعليم"
        '
        'TxT_mktabTalim
        '
        Me.TxT_mktabTalim.Location = New System.Drawing.Point(28, 70)
        Me.TxT_mktabTalim.Name = "TxT_mktabTalim"
        Me.TxT_mktabTalim.Size = New System.Drawing.Size(232, 26)
        Me.TxT_mktabTalim.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(278, 73)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(78, 18)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "مكتب التعليم"
        '
        'TxT_edartTalim
        '
        Me.TxT_edartTalim.Location = New System.Drawing.Point(395, 70)
        Me.TxT_edartTalim.Name = "TxT_edartTalim"
        Me.TxT_edartTalim.Size = New System.Drawing.Size(396, 26)
        Me.TxT_edartTalim.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(809, 178)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 18)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "نوع المدرسة"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(478, 125)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 18)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "المرحلة الدراسية"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(809, 125)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 18)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "الرقم الوزاري"
        '
        'TxT_number_wzarh
        '
        Me.TxT_number_wzarh.Location = New System.Drawing.Point(616, 122)
        Me.TxT_number_wzarh.Name = "TxT_number_wzarh"
        Me.TxT_number_wzarh.Size = New System.Drawing.Size(175, 26)
        Me.TxT_number_wzarh.TabIndex = 4
        Me.TxT_number_wzarh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(809, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 18)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "اسم المدرسة"
        '
        'TxT_schoolName
        '
        Me.TxT_schoolName.Location = New System.Drawing.Point(315, 25)
        Me.TxT_schoolName.Name = "TxT_schoolName"
        Me.TxT_schoolName.Size = New System.Drawing.Size(476, 26)
        Me.TxT_schoolName.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Butt_print)
        Me.Panel1.Controls.Add(Me.Butt_save)
        Me.Panel1.Location = New System.Drawing.Point(33, 610)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(996, 61)
        Me.Panel1.TabIndex = 45
        '
        'Butt_print
        '
        Me.Butt_print.Image = My.Resources.Resources.Printer_32x32
        Me.Butt_print.Location = New System.Drawing.Point(50, 11)
        Me.Butt_print.Name = "Butt_print"
        Me.Butt_print.Size = New System.Drawing.Size(62, 36)
        Me.Butt_print.TabIndex = 16
        Me.Butt_print.UseVisualStyleBackColor = True
        '
        'Butt_save
        '
        Me.Butt_save.Image = My.Resources.Resources.Save_32x32
        Me.Butt_save.Location = New System.Drawing.Point(813, 11)
        Me.Butt_save.Name = "Butt_save"
        Me.Butt_save.Size = New System.Drawing.Size(62, 36)
        Me.Butt_save.TabIndex = 15
        Me.Butt_save.UseVisualStyleBackColor = True
        '
        'F_School
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1050, 683)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "F_School"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Comb_almrhalah As ComboBox
    Friend WithEvents Label19 As Label
    Friend WithEvents TxT_manager_mobile As TextBox
    Friend WithEvents TxT_manager_Tkss As TextBox
    Friend WithEvents TxT_manager_year_manager As TextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents TxT_manager_year_Talem As TextBox
    Friend WithEvents TxT_address As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents TxT_school_email As TextBox
    Friend WithEvents Comb_mstgl_moshtrk As ComboBox
    Friend WithEvents Comb_NoA_Building As ComboBox
    Friend WithEvents Comb_NoA_school As ComboBox
    Friend WithEvents Comb_sex_school As ComboBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents TxT_manager_name As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents TxT_manager_Moahl As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents TxT_SLTAT_School As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents TxT_mktabTalim As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents TxT_edartTalim As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents TxT_number_wzarh As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TxT_schoolName As TextBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Butt_print As Button
    Friend WithEvents Butt_save As Button
    Friend WithEvents Cmb_mstgl_moshtrk_edarh As ComboBox
    Friend WithEvents Label20 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Tx_NameSchoolMoshtrk As TextBox
End Class
