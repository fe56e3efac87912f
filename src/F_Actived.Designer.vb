<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Actived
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
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Btn_Actived = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxT_Active_code = New System.Windows.Forms.TextBox()
        Me.BackWorkerActive = New System.ComponentModel.BackgroundWorker()
        Me.Panel2.SuspendLayout()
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
        Me.Label3.Text = " تفعيل البرنامج"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Btn_Actived)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.TxT_Active_code)
        Me.Panel2.Location = New System.Drawing.Point(26, 206)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(521, 144)
        Me.Panel2.TabIndex = 21
        '
        'Btn_Actived
        '
        Me.Btn_Actived.Location = New System.Drawing.Point(136, 86)
        Me.Btn_Actived.Name = "Btn_Actived"
        Me.Btn_Actived.Size = New System.Drawing.Size(232, 40)
        Me.Btn_Actived.TabIndex = 2
        Me.Btn_Actived.Text = "فعل البرنامج"
        Me.Btn_Actived.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(171, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(201, 21)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "مفتاح التفعيل المرسل لكم"
        '
        'TxT_Active_code
        '
        Me.TxT_Active_code.Location = New System.Drawing.Point(79, 47)
        Me.TxT_Active_code.Name = "TxT_Active_code"
        Me.TxT_Active_code.Size = New System.Drawing.Size(360, 28)
        Me.TxT_Active_code.TabIndex = 0
        Me.TxT_Active_code.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F_Actived
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label3)
        Me.Font = New System.Drawing.Font("Tajawal Medium", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "F_Actived"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Size = New System.Drawing.Size(572, 557)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label3 As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Btn_Actived As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents TxT_Active_code As TextBox
    Friend WithEvents BackWorkerActive As System.ComponentModel.BackgroundWorker
End Class
