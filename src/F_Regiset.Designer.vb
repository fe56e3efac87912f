<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class F_Regiset
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Btn_Add_Pc = New System.Windows.Forms.Button()
        Me.Btn_Instruction = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Btn_newUser = New System.Windows.Forms.Button()
        Me.PN_Fill = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel1.Controls.Add(Me.Btn_Add_Pc)
        Me.Panel1.Controls.Add(Me.Btn_Instruction)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Btn_newUser)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(215, 558)
        Me.Panel1.TabIndex = 0
        '
        'Btn_Add_Pc
        '
        Me.Btn_Add_Pc.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Btn_Add_Pc.Location = New System.Drawing.Point(6, 81)
        Me.Btn_Add_Pc.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_Add_Pc.Name = "Btn_Add_Pc"
        Me.Btn_Add_Pc.Size = New System.Drawing.Size(205, 45)
        Me.Btn_Add_Pc.TabIndex = 4
        Me.Btn_Add_Pc.Text = "جلب بيانات اشتراك المدرسة"
        Me.Btn_Add_Pc.UseVisualStyleBackColor = True
        '
        'Btn_Instruction
        '
        Me.Btn_Instruction.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Btn_Instruction.Location = New System.Drawing.Point(6, 281)
        Me.Btn_Instruction.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_Instruction.Name = "Btn_Instruction"
        Me.Btn_Instruction.Size = New System.Drawing.Size(205, 45)
        Me.Btn_Instruction.TabIndex = 3
        Me.Btn_Instruction.Text = "تعليمات التسجيل"
        Me.Btn_Instruction.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button1.Location = New System.Drawing.Point(6, 146)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(205, 45)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "تفعيل البرنامج"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Btn_newUser
        '
        Me.Btn_newUser.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Btn_newUser.Location = New System.Drawing.Point(6, 28)
        Me.Btn_newUser.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_newUser.Name = "Btn_newUser"
        Me.Btn_newUser.Size = New System.Drawing.Size(205, 45)
        Me.Btn_newUser.TabIndex = 0
        Me.Btn_newUser.Text = "إرسال طلب الإشتراك"
        Me.Btn_newUser.UseVisualStyleBackColor = True
        '
        'PN_Fill
        '
        Me.PN_Fill.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PN_Fill.Location = New System.Drawing.Point(215, 0)
        Me.PN_Fill.Name = "PN_Fill"
        Me.PN_Fill.Size = New System.Drawing.Size(579, 558)
        Me.PN_Fill.TabIndex = 1
        '
        'F_Regiset
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(794, 558)
        Me.Controls.Add(Me.PN_Fill)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "F_Regiset"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents Btn_newUser As Button
    Friend WithEvents PN_Fill As Panel
    Friend WithEvents Button1 As Button
    Friend WithEvents Btn_Instruction As Button
    Friend WithEvents Btn_Add_Pc As Button
End Class
