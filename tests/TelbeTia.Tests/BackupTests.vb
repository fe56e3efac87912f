Imports System.Reflection
Imports TelbeTia

''' <summary>Back up and restore, through Module_backup's subs as the settings menu calls them.</summary>
Public Class BackupTests
    Inherits TestBase

    ''' <summary>
    ''' Points the module's source folder at this test's own db copy, so backups read from the
    ''' per-test databases and restores write into them.
    ''' </summary>
    Public Sub New()
        Module_backup.sorc_Data_all = Path.Combine(Folder, "db")
    End Sub

    ''' <summary>Answers the folder or file dialog with a path, as a user who picks it and clicks OK.</summary>
    Private Sub Choose(chosen As String)
        ' The modal that appears is a form that wraps the dialog. Its private owner field is read
        ' from the first type up the inheritance chain that declares it. That field gives the
        ' FolderBrowserDialog or OpenFileDialog whose path is set before OK is returned.
        OnDialog = Sub(f)
                       Dim t = f.GetType()
                       Dim owner As FieldInfo = Nothing
                       While owner Is Nothing AndAlso t IsNot Nothing
                           owner = t.GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance)
                           t = t.BaseType
                       End While
                       Dim dialog = owner.GetValue(f)
                       If TypeOf dialog Is FolderBrowserDialog Then
                           CType(dialog, FolderBrowserDialog).SelectedPath = chosen
                           f.DialogResult = DialogResult.OK
                       Else
                           ' Mono's file dialog takes a close that its own buttons didn't make for Cancel.
                           GetType(FileDialog).GetField("disable_form_closed_event", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(dialog, True)
                           ' With FileName set and OK returned, the open-file dialog reports the
                           ' chosen path as if the user had picked it.
                           CType(dialog, OpenFileDialog).FileName = chosen
                           f.DialogResult = DialogResult.OK
                       End If
                   End Sub
    End Sub

    <Fact>
    Public Sub BackupAll_ThenRestoreAll_BringsBackADeletedRow()
        Dim target = Path.Combine(Folder, "copy")
        Directory.CreateDirectory(target)
        ' backup_all_db writes a Backup subfolder inside the chosen folder, and both the next
        ' assert and the restore below depend on it.
        Choose(target)
        Module_backup.backup_all_db()
        Assert.True(File.Exists(Path.Combine(target, "Backup", "Quarinor_Main.mdb")))
        ' Deleting the three seeded rows gives the restore something to bring back. A count of 3
        ' afterwards shows the live file was replaced.
        Query("DELETE FROM Tools_quarinor_fkrat;")
        ' The restore is given the Backup subfolder itself, not its parent.
        Choose(Path.Combine(target, "Backup"))
        Module_backup.unbackup_All_Data()
        Assert.Equal(3L, Scalar("SELECT COUNT(*) FROM Tools_quarinor_fkrat"))
        ' Exactly two boxes appear, one per operation, in this order, and each text ends with a
        ' space.
        Assert.Equal({"تم النسخ بنجاح ", "تم الاسترجاع بنجاح "}, Messages)
    End Sub

    <Fact>
    Public Sub RestoreOneFile_ReplacesTheLiveDatabase()
        Dim saved = Path.Combine(Folder, "old.mdb")
        ' The copy is taken before the delete, so it still holds the three rows.
        File.Copy(Path.Combine(Folder, "db", "Quarinor_Main.mdb"), saved)
        Query("DELETE FROM Tools_quarinor_fkrat;")
        Choose(saved)
        ' Its message spells the word differently from the restore-all message, so the two texts
        ' are not interchangeable.
        Module_backup.unbackup_onFile()
        Assert.Equal("تم الإسترجاع بنجاح ", Messages.Single())
        Assert.Equal(3L, Scalar("SELECT COUNT(*) FROM Tools_quarinor_fkrat"))
    End Sub
End Class
