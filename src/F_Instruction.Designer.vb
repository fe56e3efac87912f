<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Instruction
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
        Me.Lbl_Steps = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Tajawal Medium", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label3.Location = New System.Drawing.Point(24, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(524, 64)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "تعليمات التسجيل"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Steps
        '
        Me.Lbl_Steps.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Steps.Location = New System.Drawing.Point(26, 100)
        Me.Lbl_Steps.Name = "Lbl_Steps"
        Me.Lbl_Steps.Padding = New System.Windows.Forms.Padding(10)
        Me.Lbl_Steps.Size = New System.Drawing.Size(521, 400)
        Me.Lbl_Steps.TabIndex = 17
        Me.Lbl_Steps.Text = "1- من شاشة إرسال طلب الإشتراك أدخل بيانات المدرسة ثم اضغط إرسال الطلب." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "2- تواصل معنا لسداد الاشتراك واستلام مفتاح التفعيل الخاص بهذا الجهاز." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "3- من شاشة تفعيل البرنامج اكتب مفتاح التفعيل ثم اضغط فعل البرنامج، وسيعاد تشغيل البرنامج." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "4- لتشغيل البرنامج على جهاز آخر للمدرسة نفسها: من شاشة جلب بيانات اشتراك المدرسة أدخل الرقم الوزاري واضغط جلب البيانات، ثم اطلب مفتاح تفعيل الجهاز الجديد."
        '
        'F_Instruction
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Lbl_Steps)
        Me.Controls.Add(Me.Label3)
        Me.Font = New System.Drawing.Font("Tajawal Medium", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "F_Instruction"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Size = New System.Drawing.Size(572, 557)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label3 As Label
    Friend WithEvents Lbl_Steps As Label
End Class
