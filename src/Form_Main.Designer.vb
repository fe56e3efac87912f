<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Main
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Main))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.الاعداداتToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.بياناتالمدرسةToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.نسخاحتياطيToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.استرجاعنسخةToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.استرجاعملفToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.التعديلعلىمعاييرالإعتمادالمدرسيToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.توزيعمؤشراتالتقويمالذاتيعلىمجالاتالاشرافToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.اللجانالمدرسيةToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.تقاريرالتقويمالذاتيToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.تسجيلتقاريرالتقويمالذاتيToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.إضافةالمؤشراتلتقاريرToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.تحليلنتائجالتقاريرToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.أدواتالتقويمالذاتيToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.بنكToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.إضافةالإجراءاتToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.بناءخطةالتحسينToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.تسجيلخطةجديدةToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.توزيعمؤشراتالتقاريرعلىالخططToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.توزيعالمبادراتالإجراتعلىالمؤشراتToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.خطةالتحسينلمنصةالتقويمToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.تحليلبياناتالمؤشراتToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.إستعراضخطةمنصةالتقويموالتعديلعليهاToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.خطةالتحسينوالتطويرلمجالاتالاشرافToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.تحليلالبياناتToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.إختيارالإجراءاتالتيتحتاجدعمToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.توزيعمؤشراتالمجالعلىالإطاراتأوالعناصرToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.تنفيذومتابعةخطةالتحسينToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.متابعةالخطةالعامةلتحسينوالتطويرToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.متابعةأجراءاتالتحسينلخطةمجالاتالاشرافToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.تسجيلالبرنامجToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AutoSize = False
        Me.MenuStrip1.BackColor = System.Drawing.Color.MidnightBlue
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.الاعداداتToolStripMenuItem, Me.اللجانالمدرسيةToolStripMenuItem, Me.تقاريرالتقويمالذاتيToolStripMenuItem, Me.بنكToolStripMenuItem, Me.بناءخطةالتحسينToolStripMenuItem, Me.تنفيذومتابعةخطةالتحسينToolStripMenuItem, Me.تسجيلالبرنامجToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.MenuStrip1.Size = New System.Drawing.Size(1105, 40)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'الاعداداتToolStripMenuItem
        '
        Me.الاعداداتToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.بياناتالمدرسةToolStripMenuItem, Me.ToolStripSeparator14, Me.ToolStripMenuItem1, Me.ToolStripSeparator15, Me.التعديلعلىمعاييرالإعتمادالمدرسيToolStripMenuItem, Me.ToolStripSeparator11, Me.توزيعمؤشراتالتقويمالذاتيعلىمجالاتالاشرافToolStripMenuItem, Me.ToolStripSeparator16, Me.نسخاحتياطيToolStripMenuItem, Me.استرجاعنسخةToolStripMenuItem, Me.استرجاعملفToolStripMenuItem})
        Me.الاعداداتToolStripMenuItem.ForeColor = System.Drawing.Color.Gold
        Me.الاعداداتToolStripMenuItem.Name = "الاعداداتToolStripMenuItem"
        Me.الاعداداتToolStripMenuItem.Size = New System.Drawing.Size(81, 36)
        Me.الاعداداتToolStripMenuItem.Text = "الاعدادات"
        '
        'بياناتالمدرسةToolStripMenuItem
        '
        Me.بياناتالمدرسةToolStripMenuItem.Name = "بياناتالمدرسةToolStripMenuItem"
        Me.بياناتالمدرسةToolStripMenuItem.Size = New System.Drawing.Size(308, 24)
        Me.بياناتالمدرسةToolStripMenuItem.Text = "بيانات المدرسة"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(305, 6)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(308, 24)
        Me.ToolStripMenuItem1.Text = "إضافة الموظفين"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(305, 6)
        '
        'نسخاحتياطيToolStripMenuItem
        '
        Me.نسخاحتياطيToolStripMenuItem.Name = "نسخاحتياطيToolStripMenuItem"
        Me.نسخاحتياطيToolStripMenuItem.Size = New System.Drawing.Size(308, 24)
        Me.نسخاحتياطيToolStripMenuItem.Text = "نسخ احتياطي لقاعدة البيانات"
        '
        'استرجاعنسخةToolStripMenuItem
        '
        Me.استرجاعنسخةToolStripMenuItem.Name = "استرجاعنسخةToolStripMenuItem"
        Me.استرجاعنسخةToolStripMenuItem.Size = New System.Drawing.Size(308, 24)
        Me.استرجاعنسخةToolStripMenuItem.Text = "استرجاع نسخة احتياطية"
        '
        'استرجاعملفToolStripMenuItem
        '
        Me.استرجاعملفToolStripMenuItem.Name = "استرجاعملفToolStripMenuItem"
        Me.استرجاعملفToolStripMenuItem.Size = New System.Drawing.Size(308, 24)
        Me.استرجاعملفToolStripMenuItem.Text = "استرجاع ملف قاعدة البيانات"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(305, 6)
        '
        'التعديلعلىمعاييرالإعتمادالمدرسيToolStripMenuItem
        '
        Me.التعديلعلىمعاييرالإعتمادالمدرسيToolStripMenuItem.Name = "التعديلعلىمعاييرالإعتمادالمدرسيToolStripMenuItem"
        Me.التعديلعلىمعاييرالإعتمادالمدرسيToolStripMenuItem.Size = New System.Drawing.Size(308, 24)
        Me.التعديلعلىمعاييرالإعتمادالمدرسيToolStripMenuItem.Text = "التعديل على معايير الإعتماد المدرسي"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(305, 6)
        '
        'توزيعمؤشراتالتقويمالذاتيعلىمجالاتالاشرافToolStripMenuItem
        '
        Me.توزيعمؤشراتالتقويمالذاتيعلىمجالاتالاشرافToolStripMenuItem.Name = "توزيعمؤشراتالتقويمالذاتيعلىمجالاتالاشرافToolStripMenuItem"
        Me.توزيعمؤشراتالتقويمالذاتيعلىمجالاتالاشرافToolStripMenuItem.Size = New System.Drawing.Size(308, 24)
        Me.توزيعمؤشراتالتقويمالذاتيعلىمجالاتالاشرافToolStripMenuItem.Text = "توزيع مجالات الاشراف على المؤشرات"
        '
        'اللجانالمدرسيةToolStripMenuItem
        '
        Me.اللجانالمدرسيةToolStripMenuItem.ForeColor = System.Drawing.Color.Gold
        Me.اللجانالمدرسيةToolStripMenuItem.Name = "اللجانالمدرسيةToolStripMenuItem"
        Me.اللجانالمدرسيةToolStripMenuItem.Size = New System.Drawing.Size(119, 36)
        Me.اللجانالمدرسيةToolStripMenuItem.Text = "اللجان المدرسية"
        '
        'تقاريرالتقويمالذاتيToolStripMenuItem
        '
        Me.تقاريرالتقويمالذاتيToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.تسجيلتقاريرالتقويمالذاتيToolStripMenuItem, Me.ToolStripSeparator1, Me.إضافةالمؤشراتلتقاريرToolStripMenuItem, Me.ToolStripSeparator5, Me.تحليلنتائجالتقاريرToolStripMenuItem, Me.ToolStripSeparator13, Me.أدواتالتقويمالذاتيToolStripMenuItem})
        Me.تقاريرالتقويمالذاتيToolStripMenuItem.ForeColor = System.Drawing.Color.Gold
        Me.تقاريرالتقويمالذاتيToolStripMenuItem.Name = "تقاريرالتقويمالذاتيToolStripMenuItem"
        Me.تقاريرالتقويمالذاتيToolStripMenuItem.Size = New System.Drawing.Size(148, 36)
        Me.تقاريرالتقويمالذاتيToolStripMenuItem.Text = "تقارير التقويم الذاتي"
        '
        'تسجيلتقاريرالتقويمالذاتيToolStripMenuItem
        '
        Me.تسجيلتقاريرالتقويمالذاتيToolStripMenuItem.Name = "تسجيلتقاريرالتقويمالذاتيToolStripMenuItem"
        Me.تسجيلتقاريرالتقويمالذاتيToolStripMenuItem.Size = New System.Drawing.Size(251, 24)
        Me.تسجيلتقاريرالتقويمالذاتيToolStripMenuItem.Text = "تسجيل تقارير التقويم الذاتي"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(248, 6)
        '
        'إضافةالمؤشراتلتقاريرToolStripMenuItem
        '
        Me.إضافةالمؤشراتلتقاريرToolStripMenuItem.Name = "إضافةالمؤشراتلتقاريرToolStripMenuItem"
        Me.إضافةالمؤشراتلتقاريرToolStripMenuItem.Size = New System.Drawing.Size(251, 24)
        Me.إضافةالمؤشراتلتقاريرToolStripMenuItem.Text = "إضافة المؤشرات لتقارير"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(248, 6)
        '
        'تحليلنتائجالتقاريرToolStripMenuItem
        '
        Me.تحليلنتائجالتقاريرToolStripMenuItem.Name = "تحليلنتائجالتقاريرToolStripMenuItem"
        Me.تحليلنتائجالتقاريرToolStripMenuItem.Size = New System.Drawing.Size(251, 24)
        Me.تحليلنتائجالتقاريرToolStripMenuItem.Text = "تحليل نتائج التقارير"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(248, 6)
        '
        'أدواتالتقويمالذاتيToolStripMenuItem
        '
        Me.أدواتالتقويمالذاتيToolStripMenuItem.Name = "أدواتالتقويمالذاتيToolStripMenuItem"
        Me.أدواتالتقويمالذاتيToolStripMenuItem.Size = New System.Drawing.Size(251, 24)
        Me.أدواتالتقويمالذاتيToolStripMenuItem.Text = "أدوات التقويم الذاتي "
        '
        'بنكToolStripMenuItem
        '
        Me.بنكToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.إضافةالإجراءاتToolStripMenuItem})
        Me.بنكToolStripMenuItem.ForeColor = System.Drawing.Color.Gold
        Me.بنكToolStripMenuItem.Name = "بنكToolStripMenuItem"
        Me.بنكToolStripMenuItem.Size = New System.Drawing.Size(173, 36)
        Me.بنكToolStripMenuItem.Text = "بنك المبادرات والإجراءات"
        '
        'إضافةالإجراءاتToolStripMenuItem
        '
        Me.إضافةالإجراءاتToolStripMenuItem.Name = "إضافةالإجراءاتToolStripMenuItem"
        Me.إضافةالإجراءاتToolStripMenuItem.Size = New System.Drawing.Size(225, 24)
        Me.إضافةالإجراءاتToolStripMenuItem.Text = "إضافة وتعديل الإجراءات"
        '
        'بناءخطةالتحسينToolStripMenuItem
        '
        Me.بناءخطةالتحسينToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.تسجيلخطةجديدةToolStripMenuItem, Me.ToolStripSeparator2, Me.توزيعمؤشراتالتقاريرعلىالخططToolStripMenuItem, Me.ToolStripSeparator3, Me.توزيعالمبادراتالإجراتعلىالمؤشراتToolStripMenuItem, Me.ToolStripSeparator9, Me.خطةالتحسينلمنصةالتقويمToolStripMenuItem, Me.ToolStripSeparator4, Me.خطةالتحسينوالتطويرلمجالاتالاشرافToolStripMenuItem})
        Me.بناءخطةالتحسينToolStripMenuItem.ForeColor = System.Drawing.Color.Gold
        Me.بناءخطةالتحسينToolStripMenuItem.Image = Global.TelbeTia.My.Resources.Resources.business_diagram_report_analytics_statistics_graph_statistic_icon_226217
        Me.بناءخطةالتحسينToolStripMenuItem.Name = "بناءخطةالتحسينToolStripMenuItem"
        Me.بناءخطةالتحسينToolStripMenuItem.Size = New System.Drawing.Size(181, 36)
        Me.بناءخطةالتحسينToolStripMenuItem.Text = "خطة التحسين والتطوير"
        '
        'تسجيلخطةجديدةToolStripMenuItem
        '
        Me.تسجيلخطةجديدةToolStripMenuItem.Name = "تسجيلخطةجديدةToolStripMenuItem"
        Me.تسجيلخطةجديدةToolStripMenuItem.Size = New System.Drawing.Size(340, 24)
        Me.تسجيلخطةجديدةToolStripMenuItem.Text = "تسجيل خطة جديدة"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(337, 6)
        '
        'توزيعمؤشراتالتقاريرعلىالخططToolStripMenuItem
        '
        Me.توزيعمؤشراتالتقاريرعلىالخططToolStripMenuItem.Name = "توزيعمؤشراتالتقاريرعلىالخططToolStripMenuItem"
        Me.توزيعمؤشراتالتقاريرعلىالخططToolStripMenuItem.Size = New System.Drawing.Size(340, 24)
        Me.توزيعمؤشراتالتقاريرعلىالخططToolStripMenuItem.Text = "توزيع مؤشرات التقارير على الخطط"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(337, 6)
        '
        'توزيعالمبادراتالإجراتعلىالمؤشراتToolStripMenuItem
        '
        Me.توزيعالمبادراتالإجراتعلىالمؤشراتToolStripMenuItem.Name = "توزيعالمبادراتالإجراتعلىالمؤشراتToolStripMenuItem"
        Me.توزيعالمبادراتالإجراتعلىالمؤشراتToolStripMenuItem.Size = New System.Drawing.Size(340, 24)
        Me.توزيعالمبادراتالإجراتعلىالمؤشراتToolStripMenuItem.Text = "توزيع المبادرات و الإجراءات على المؤشرات"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(337, 6)
        '
        'خطةالتحسينلمنصةالتقويمToolStripMenuItem
        '
        Me.خطةالتحسينلمنصةالتقويمToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.تحليلبياناتالمؤشراتToolStripMenuItem, Me.ToolStripSeparator8, Me.إستعراضخطةمنصةالتقويموالتعديلعليهاToolStripMenuItem})
        Me.خطةالتحسينلمنصةالتقويمToolStripMenuItem.Name = "خطةالتحسينلمنصةالتقويمToolStripMenuItem"
        Me.خطةالتحسينلمنصةالتقويمToolStripMenuItem.Size = New System.Drawing.Size(340, 24)
        Me.خطةالتحسينلمنصةالتقويمToolStripMenuItem.Text = "الخطة العامة التحسين والتطوير"
        '
        'تحليلبياناتالمؤشراتToolStripMenuItem
        '
        Me.تحليلبياناتالمؤشراتToolStripMenuItem.Name = "تحليلبياناتالمؤشراتToolStripMenuItem"
        Me.تحليلبياناتالمؤشراتToolStripMenuItem.Size = New System.Drawing.Size(291, 24)
        Me.تحليلبياناتالمؤشراتToolStripMenuItem.Text = "تحليل بيانات جميع مؤشرات الخطة "
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(288, 6)
        '
        'إستعراضخطةمنصةالتقويموالتعديلعليهاToolStripMenuItem
        '
        Me.إستعراضخطةمنصةالتقويموالتعديلعليهاToolStripMenuItem.Name = "إستعراضخطةمنصةالتقويموالتعديلعليهاToolStripMenuItem"
        Me.إستعراضخطةمنصةالتقويموالتعديلعليهاToolStripMenuItem.Size = New System.Drawing.Size(291, 24)
        Me.إستعراضخطةمنصةالتقويموالتعديلعليهاToolStripMenuItem.Text = "إستكمال الخطة العامة و طباعتها"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(337, 6)
        '
        'خطةالتحسينوالتطويرلمجالاتالاشرافToolStripMenuItem
        '
        Me.خطةالتحسينوالتطويرلمجالاتالاشرافToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.تحليلالبياناتToolStripMenuItem, Me.ToolStripSeparator6, Me.إختيارالإجراءاتالتيتحتاجدعمToolStripMenuItem, Me.ToolStripSeparator7, Me.توزيعمؤشراتالمجالعلىالإطاراتأوالعناصرToolStripMenuItem, Me.ToolStripSeparator12})
        Me.خطةالتحسينوالتطويرلمجالاتالاشرافToolStripMenuItem.Name = "خطةالتحسينوالتطويرلمجالاتالاشرافToolStripMenuItem"
        Me.خطةالتحسينوالتطويرلمجالاتالاشرافToolStripMenuItem.Size = New System.Drawing.Size(340, 24)
        Me.خطةالتحسينوالتطويرلمجالاتالاشرافToolStripMenuItem.Text = "خطة التحسين والتطوير لمجالات الاشراف"
        '
        'تحليلالبياناتToolStripMenuItem
        '
        Me.تحليلالبياناتToolStripMenuItem.Name = "تحليلالبياناتToolStripMenuItem"
        Me.تحليلالبياناتToolStripMenuItem.Size = New System.Drawing.Size(370, 24)
        Me.تحليلالبياناتToolStripMenuItem.Text = "تحليل بيانات مؤشرات مجالات الاشراف"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(367, 6)
        '
        'إختيارالإجراءاتالتيتحتاجدعمToolStripMenuItem
        '
        Me.إختيارالإجراءاتالتيتحتاجدعمToolStripMenuItem.Name = "إختيارالإجراءاتالتيتحتاجدعمToolStripMenuItem"
        Me.إختيارالإجراءاتالتيتحتاجدعمToolStripMenuItem.Size = New System.Drawing.Size(370, 24)
        Me.إختيارالإجراءاتالتيتحتاجدعمToolStripMenuItem.Text = "إختيار الإجراءات التي تحتاج دعم"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(367, 6)
        '
        'توزيعمؤشراتالمجالعلىالإطاراتأوالعناصرToolStripMenuItem
        '
        Me.توزيعمؤشراتالمجالعلىالإطاراتأوالعناصرToolStripMenuItem.Name = "توزيعمؤشراتالمجالعلىالإطاراتأوالعناصرToolStripMenuItem"
        Me.توزيعمؤشراتالمجالعلىالإطاراتأوالعناصرToolStripMenuItem.Size = New System.Drawing.Size(370, 24)
        Me.توزيعمؤشراتالمجالعلىالإطاراتأوالعناصرToolStripMenuItem.Text = "إستكمال خطة الاشراف والتعديل عليها وطباعتها"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(367, 6)
        '
        'تنفيذومتابعةخطةالتحسينToolStripMenuItem
        '
        Me.تنفيذومتابعةخطةالتحسينToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.متابعةالخطةالعامةلتحسينوالتطويرToolStripMenuItem, Me.ToolStripSeparator10, Me.متابعةأجراءاتالتحسينلخطةمجالاتالاشرافToolStripMenuItem})
        Me.تنفيذومتابعةخطةالتحسينToolStripMenuItem.ForeColor = System.Drawing.Color.Gold
        Me.تنفيذومتابعةخطةالتحسينToolStripMenuItem.Name = "تنفيذومتابعةخطةالتحسينToolStripMenuItem"
        Me.تنفيذومتابعةخطةالتحسينToolStripMenuItem.Size = New System.Drawing.Size(193, 36)
        Me.تنفيذومتابعةخطةالتحسينToolStripMenuItem.Text = "تنفيذ ومتابعة خطة التحسين"
        '
        'متابعةالخطةالعامةلتحسينوالتطويرToolStripMenuItem
        '
        Me.متابعةالخطةالعامةلتحسينوالتطويرToolStripMenuItem.Name = "متابعةالخطةالعامةلتحسينوالتطويرToolStripMenuItem"
        Me.متابعةالخطةالعامةلتحسينوالتطويرToolStripMenuItem.Size = New System.Drawing.Size(363, 24)
        Me.متابعةالخطةالعامةلتحسينوالتطويرToolStripMenuItem.Text = "متابعة  الخطة العامة لتحسين والتطوير"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(360, 6)
        '
        'متابعةأجراءاتالتحسينلخطةمجالاتالاشرافToolStripMenuItem
        '
        Me.متابعةأجراءاتالتحسينلخطةمجالاتالاشرافToolStripMenuItem.Name = "متابعةأجراءاتالتحسينلخطةمجالاتالاشرافToolStripMenuItem"
        Me.متابعةأجراءاتالتحسينلخطةمجالاتالاشرافToolStripMenuItem.Size = New System.Drawing.Size(363, 24)
        Me.متابعةأجراءاتالتحسينلخطةمجالاتالاشرافToolStripMenuItem.Text = "متابعة أجراءات التحسين لخطة مجالات الاشراف"
        '
        'تسجيلالبرنامجToolStripMenuItem
        '
        Me.تسجيلالبرنامجToolStripMenuItem.ForeColor = System.Drawing.Color.Gold
        Me.تسجيلالبرنامجToolStripMenuItem.Name = "تسجيلالبرنامجToolStripMenuItem"
        Me.تسجيلالبرنامجToolStripMenuItem.Size = New System.Drawing.Size(113, 36)
        Me.تسجيلالبرنامجToolStripMenuItem.Text = "تسجيل البرنامج"
        '
        'Form_Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.BackgroundImage = Global.TelbeTia.My.Resources.Resources.Quarinor_logo
        Me.ClientSize = New System.Drawing.Size(1105, 526)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Form_Main"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "برنامج خطة التحسين والتطوير المدرسي"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents الاعداداتToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents بياناتالمدرسةToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents اللجانالمدرسيةToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents تقاريرالتقويمالذاتيToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents تسجيلتقاريرالتقويمالذاتيToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents بنكToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents بناءخطةالتحسينToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents تنفيذومتابعةخطةالتحسينToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents تحليلنتائجالتقاريرToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents تسجيلخطةجديدةToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents توزيعمؤشراتالتقاريرعلىالخططToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents خطةالتحسينلمنصةالتقويمToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents خطةالتحسينوالتطويرلمجالاتالاشرافToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents إضافةالمؤشراتلتقاريرToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents إضافةالإجراءاتToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents تحليلالبياناتToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents تحليلبياناتالمؤشراتToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator6 As ToolStripSeparator
    Friend WithEvents توزيعمؤشراتالمجالعلىالإطاراتأوالعناصرToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator9 As ToolStripSeparator
    Friend WithEvents توزيعالمبادراتالإجراتعلىالمؤشراتToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents إستعراضخطةمنصةالتقويموالتعديلعليهاToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents متابعةالخطةالعامةلتحسينوالتطويرToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As ToolStripSeparator
    Friend WithEvents متابعةأجراءاتالتحسينلخطةمجالاتالاشرافToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents تسجيلالبرنامجToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As ToolStripSeparator
    Friend WithEvents توزيعمؤشراتالتقويمالذاتيعلىمجالاتالاشرافToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents إختيارالإجراءاتالتيتحتاجدعمToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator13 As ToolStripSeparator
    Friend WithEvents أدواتالتقويمالذاتيToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As ToolStripSeparator
    Friend WithEvents التعديلعلىمعاييرالإعتمادالمدرسيToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator16 As ToolStripSeparator
    Friend WithEvents نسخاحتياطيToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents استرجاعنسخةToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents استرجاعملفToolStripMenuItem As ToolStripMenuItem
End Class
