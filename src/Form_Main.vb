''' <summary>
''' Main MDI window that opens the program's other screens as child windows from its menu and runs a
''' start-up check when it loads. Each menu handler takes the VB default instance of a form, sets
''' this window as its MdiParent and calls Show, so one instance per form type is reused until it is
''' closed. Load first calls School_data_Loud and then consults clsit. Unless TrialVersion is True,
''' a False from checkApp disables the whole menu strip and opens F_Regiset modally. The last three
''' handlers call module-level backup and restore routines instead of showing a form.
''' </summary>
Public Class Form_Main
    ''' <summary>
    ''' Created along with the form and read only in Form_Main_Load; none of the menu handlers use
    ''' it.
    ''' </summary>
    Dim clsit As New SydanexClass
    Private Sub تسجيلتقاريرالتقويمالذاتيToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles تسجيلتقاريرالتقويمالذاتيToolStripMenuItem.Click
        ' Assigning MdiParent needs this form to be an MDI container, or WinForms throws
        ' ArgumentException. Clicking again while the child is still open reuses that same default
        ' instance instead of creating a second copy.
        Frm_ReportMain.MdiParent = Me
        Frm_ReportMain.Show()
    End Sub

    Private Sub تسجيلخطةجديدةToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles تسجيلخطةجديدةToolStripMenuItem.Click
        Frm_KotahMain.MdiParent = Me
        Frm_KotahMain.Show()
    End Sub

    Private Sub اللجانالمدرسيةToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles اللجانالمدرسيةToolStripMenuItem.Click
        F_SgL_MglS.MdiParent = Me
        F_SgL_MglS.Show()
    End Sub

    Private Sub تحليلنتائجالتقاريرToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles تحليلنتائجالتقاريرToolStripMenuItem.Click
        Frm_ReportAnalysis.MdiParent = Me
        Frm_ReportAnalysis.Show()
    End Sub

    Private Sub إضافةالمؤشراتلتقاريرToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles إضافةالمؤشراتلتقاريرToolStripMenuItem.Click
        Frm_QuarinorReportAddMoashr.MdiParent = Me
        Frm_QuarinorReportAddMoashr.Show()
    End Sub

    Private Sub توزيعمؤشراتالتقاريرعلىالخططToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles توزيعمؤشراتالتقاريرعلىالخططToolStripMenuItem.Click
        Frm_KotahAddMoashrat.MdiParent = Me
        Frm_KotahAddMoashrat.Show()
    End Sub

    Private Sub بياناتالمدرسةToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles بياناتالمدرسةToolStripMenuItem.Click
        F_School.MdiParent = Me
        F_School.Show()
    End Sub

    Private Sub إضافةالإجراءاتToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles إضافةالإجراءاتToolStripMenuItem.Click
        Frm_AddProgram.MdiParent = Me
        Frm_AddProgram.Show()
    End Sub

    Private Sub Form_Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Runs before the check below, so it happens whether or not the menu ends up disabled.
        School_data_Loud()
        ' The True branch is empty, so in trial mode checkApp is never called and the menu stays
        ' enabled.
        If clsit.TrialVersion = True Then
        Else
            ' Only a False result locks the interface; a True result leaves the menu usable.
            If clsit.checkApp = False Then
                ' While MenuStrip1 is disabled, the user cannot reach any of the click handlers in
                ' this class.
                MenuStrip1.Enabled = False
                ' ShowDialog blocks Load until F_Regiset closes. Here it is shown as a standalone
                ' modal dialog, not as the MDI child that the menu handler further down creates.
                F_Regiset.ShowDialog()
            End If

        End If
    End Sub

    Private Sub تحليلالبياناتToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles تحليلالبياناتToolStripMenuItem.Click
        F_KothEshrafAnalysis.MdiParent = Me
        F_KothEshrafAnalysis.Show()
    End Sub

    Private Sub تحليلبياناتالمؤشراتToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles تحليلبياناتالمؤشراتToolStripMenuItem.Click
        F_KothAnalysis.MdiParent = Me
        F_KothAnalysis.Show()
    End Sub

    Private Sub توزيعالمبادراتالإجراتعلىالمؤشراتToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles توزيعالمبادراتالإجراتعلىالمؤشراتToolStripMenuItem.Click
        F_AddProcedures.MdiParent = Me
        F_AddProcedures.Show()
    End Sub

    Private Sub توزيعمؤشراتالمجالعلىالإطاراتأوالعناصرToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles توزيعمؤشراتالمجالعلىالإطاراتأوالعناصرToolStripMenuItem.Click
        F_Kotah_Eshraf.MdiParent = Me
        F_Kotah_Eshraf.Show()
    End Sub

    Private Sub تسجيلالبرنامجToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles تسجيلالبرنامجToolStripMenuItem.Click
        ' Opens the same form that Load can show, but here it is a non-modal MDI child of this
        ' window.
        F_Regiset.MdiParent = Me
        F_Regiset.Show()
    End Sub

    Private Sub توزيعمؤشراتالتقويمالذاتيعلىمجالاتالاشرافToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles توزيعمؤشراتالتقويمالذاتيعلىمجالاتالاشرافToolStripMenuItem.Click
        F_TwziaMoashratToMgalEshraf.MdiParent = Me
        F_TwziaMoashratToMgalEshraf.Show()
    End Sub

    Private Sub متابعةأجراءاتالتحسينلخطةمجالاتالاشرافToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles متابعةأجراءاتالتحسينلخطةمجالاتالاشرافToolStripMenuItem.Click
        F_Kotah_Motabah_Eshraf.MdiParent = Me
        F_Kotah_Motabah_Eshraf.Show()
    End Sub

    Private Sub متابعةالخطةالعامةلتحسينوالتطويرToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles متابعةالخطةالعامةلتحسينوالتطويرToolStripMenuItem.Click
        F_Kotah_Motabah.MdiParent = Me
        F_Kotah_Motabah.Show()
    End Sub

    Private Sub إستعراضخطةمنصةالتقويموالتعديلعليهاToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles إستعراضخطةمنصةالتقويموالتعديلعليهاToolStripMenuItem.Click
        F_Koth_Editing.MdiParent = Me
        F_Koth_Editing.Show()
    End Sub

    Private Sub إختيارالإجراءاتالتيتحتاجدعمToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles إختيارالإجراءاتالتيتحتاجدعمToolStripMenuItem.Click
        F_NeedSupport.MdiParent = Me
        F_NeedSupport.Show()
    End Sub

    Private Sub أدواتالتقويمالذاتيToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles أدواتالتقويمالذاتيToolStripMenuItem.Click
        F_Tools_quarinor.MdiParent = Me
        F_Tools_quarinor.Show()
    End Sub

    Private Sub التعديلعلىمعاييرالإعتمادالمدرسيToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles التعديلعلىمعاييرالإعتمادالمدرسيToolStripMenuItem.Click
        F_SchoolAccStd.MdiParent = Me
        F_SchoolAccStd.Show()
    End Sub

    ''' <summary>
    ''' ToolStripMenuItem1 keeps a generic designer name and opens F_Emp in the same way as the
    ''' other child windows.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        F_Emp.MdiParent = Me
        F_Emp.Show()
    End Sub

    Private Sub نسخاحتياطيToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles نسخاحتياطيToolStripMenuItem.Click
        ' Calls the routine directly with no arguments, and this handler asks for no confirmation
        ' first.
        backup_all_db()
    End Sub

    Private Sub استرجاعنسخةToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles استرجاعنسخةToolStripMenuItem.Click
        ' Like the backup item, this handler opens no child form and passes nothing to the routine
        ' it calls.
        unbackup_All_Data()
    End Sub

    Private Sub استرجاعملفToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles استرجاعملفToolStripMenuItem.Click
        ' Uses a different routine from the item above, so the two restore menu entries lead to
        ' separate code paths.
        unbackup_onFile()
    End Sub
End Class
