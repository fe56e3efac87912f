<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class F_KothAnalysis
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
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(F_KothAnalysis))
        Dim DataGridViewCellStyle3 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Panel1 = New Panel()
        Button1 = New Button()
        Label8 = New Label()
        ListMgal = New ListBox()
        CMBFilter2 = New ComboBox()
        Label1 = New Label()
        Label2 = New Label()
        List_Kotah = New ListBox()
        CMBFilter = New ComboBox()
        Label5 = New Label()
        Label4 = New Label()
        Label3 = New Label()
        TxT_addMosher = New TextBox()
        Panel2 = New Panel()
        DGV_kotahMoashrat = New DataGridView()
        Panel1.SuspendLayout()
        Panel2.SuspendLayout()
        CType(DGV_kotahMoashrat, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' Panel1
        ' 
        Panel1.Controls.Add(Button1)
        Panel1.Controls.Add(Label8)
        Panel1.Controls.Add(ListMgal)
        Panel1.Controls.Add(CMBFilter2)
        Panel1.Controls.Add(Label1)
        Panel1.Controls.Add(Label2)
        Panel1.Controls.Add(List_Kotah)
        Panel1.Controls.Add(CMBFilter)
        Panel1.Controls.Add(Label5)
        Panel1.Controls.Add(Label4)
        Panel1.Controls.Add(Label3)
        Panel1.Controls.Add(TxT_addMosher)
        Panel1.Dock = DockStyle.Top
        Panel1.Location = New Point(0, 0)
        Panel1.Name = "Panel1"
        Panel1.Size = New Size(1240, 230)
        Panel1.TabIndex = 2
        ' 
        ' Button1
        ' 
        Button1.Image = CType(resources.GetObject("Button1.Image"), Image)
        Button1.ImageAlign = ContentAlignment.MiddleRight
        Button1.Location = New Point(20, 54)
        Button1.Name = "Button1"
        Button1.Size = New Size(187, 40)
        Button1.TabIndex = 88
        Button1.Text = "المؤشرات حسب الأولوية"
        Button1.TextAlign = ContentAlignment.MiddleLeft
        Button1.UseVisualStyleBackColor = True
        ' 
        ' Label8
        ' 
        Label8.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Label8.AutoSize = True
        Label8.Location = New Point(633, 203)
        Label8.Name = "Label8"
        Label8.Size = New Size(68, 18)
        Label8.TabIndex = 83
        Label8.Text = "فلترة حسب"
        Label8.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' ListMgal
        ' 
        ListMgal.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        ListMgal.FormattingEnabled = True
        ListMgal.ItemHeight = 18
        ListMgal.Location = New Point(222, 54)
        ListMgal.Name = "ListMgal"
        ListMgal.Size = New Size(334, 112)
        ListMgal.TabIndex = 61
        ' 
        ' CMBFilter2
        ' 
        CMBFilter2.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        CMBFilter2.FormattingEnabled = True
        CMBFilter2.Location = New Point(490, 199)
        CMBFilter2.Name = "CMBFilter2"
        CMBFilter2.Size = New Size(137, 26)
        CMBFilter2.TabIndex = 82
        ' 
        ' Label1
        ' 
        Label1.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Label1.BackColor = SystemColors.GradientActiveCaption
        Label1.Font = New Font("Calibri", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(178))
        Label1.Location = New Point(222, 25)
        Label1.Name = "Label1"
        Label1.Size = New Size(334, 24)
        Label1.TabIndex = 62
        Label1.Text = "حدد المجال"
        Label1.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label2
        ' 
        Label2.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Label2.AutoSize = True
        Label2.Location = New Point(870, 203)
        Label2.Name = "Label2"
        Label2.Size = New Size(75, 18)
        Label2.TabIndex = 81
        Label2.Text = "ترتيب حسب"
        Label2.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' List_Kotah
        ' 
        List_Kotah.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        List_Kotah.FormattingEnabled = True
        List_Kotah.ItemHeight = 18
        List_Kotah.Location = New Point(573, 54)
        List_Kotah.Name = "List_Kotah"
        List_Kotah.Size = New Size(445, 112)
        List_Kotah.TabIndex = 59
        ' 
        ' CMBFilter
        ' 
        CMBFilter.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        CMBFilter.FormattingEnabled = True
        CMBFilter.Items.AddRange(New Object() {"الأدء", "الأولوية"})
        CMBFilter.Location = New Point(765, 199)
        CMBFilter.Name = "CMBFilter"
        CMBFilter.Size = New Size(100, 26)
        CMBFilter.TabIndex = 80
        ' 
        ' Label5
        ' 
        Label5.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Label5.BackColor = SystemColors.GradientActiveCaption
        Label5.Font = New Font("Calibri", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(178))
        Label5.Location = New Point(573, 25)
        Label5.Name = "Label5"
        Label5.Size = New Size(445, 24)
        Label5.TabIndex = 60
        Label5.Text = "اختر الخطة المراد العمل عليها"
        Label5.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label4
        ' 
        Label4.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Label4.AutoSize = True
        Label4.Location = New Point(1087, 203)
        Label4.Name = "Label4"
        Label4.Size = New Size(130, 18)
        Label4.TabIndex = 77
        Label4.Text = "مؤشرات الخطة المختارة"
        ' 
        ' Label3
        ' 
        Label3.AutoSize = True
        Label3.ForeColor = Color.FromArgb(CByte(192), CByte(64), CByte(0))
        Label3.Location = New Point(120, 202)
        Label3.Name = "Label3"
        Label3.Size = New Size(82, 18)
        Label3.TabIndex = 79
        Label3.Text = "عدد المؤشرات"
        Label3.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' TxT_addMosher
        ' 
        TxT_addMosher.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(178))
        TxT_addMosher.Location = New Point(21, 198)
        TxT_addMosher.Name = "TxT_addMosher"
        TxT_addMosher.ReadOnly = True
        TxT_addMosher.Size = New Size(93, 26)
        TxT_addMosher.TabIndex = 78
        TxT_addMosher.TextAlign = HorizontalAlignment.Center
        ' 
        ' Panel2
        ' 
        Panel2.Controls.Add(DGV_kotahMoashrat)
        Panel2.Dock = DockStyle.Fill
        Panel2.Location = New Point(0, 230)
        Panel2.Name = "Panel2"
        Panel2.Padding = New Padding(10)
        Panel2.Size = New Size(1240, 503)
        Panel2.TabIndex = 4
        ' 
        ' DGV_kotahMoashrat
        ' 
        DGV_kotahMoashrat.AllowUserToAddRows = False
        DGV_kotahMoashrat.AllowUserToDeleteRows = False
        DataGridViewCellStyle3.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = SystemColors.Control
        DataGridViewCellStyle3.Font = New Font("Calibri", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(178))
        DataGridViewCellStyle3.ForeColor = SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = DataGridViewTriState.[True]
        DGV_kotahMoashrat.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        DGV_kotahMoashrat.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DGV_kotahMoashrat.Dock = DockStyle.Fill
        DGV_kotahMoashrat.Location = New Point(10, 10)
        DGV_kotahMoashrat.Name = "DGV_kotahMoashrat"
        DGV_kotahMoashrat.ReadOnly = True
        DGV_kotahMoashrat.RowHeadersWidth = 51
        DGV_kotahMoashrat.RowTemplate.Height = 25
        DGV_kotahMoashrat.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGV_kotahMoashrat.Size = New Size(1220, 483)
        DGV_kotahMoashrat.TabIndex = 76
        ' 
        ' F_KothAnalysis
        ' 
        AutoScaleDimensions = New SizeF(8F, 18F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(1240, 733)
        Controls.Add(Panel2)
        Controls.Add(Panel1)
        Font = New Font("Calibri", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(178))
        Margin = New Padding(4)
        Name = "F_KothAnalysis"
        RightToLeft = RightToLeft.Yes
        RightToLeftLayout = True
        StartPosition = FormStartPosition.CenterScreen
        Text = "تحليل مؤشرات خطة المدرسة لتقويم المدرسي"
        Panel1.ResumeLayout(False)
        Panel1.PerformLayout()
        Panel2.ResumeLayout(False)
        CType(DGV_kotahMoashrat, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label8 As Label
    Friend WithEvents ListMgal As ListBox
    Friend WithEvents CMBFilter2 As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents List_Kotah As ListBox
    Friend WithEvents CMBFilter As ComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents TxT_addMosher As TextBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents DGV_kotahMoashrat As DataGridView
    Friend WithEvents Button1 As Button
End Class
