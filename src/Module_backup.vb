' Copies the data folder to or from a folder the user picks, or restores one Access file over the
' main database. Each routine opens a dialog and acts only when the user confirms with OK. It
' stores the chosen path in path_sav_all, and every copy overwrites files that already exist.
Imports System.IO
Module Module_backup
    ''' <summary>
    ''' Anchored to the executable's folder, while the connection strings in Module_con use a
    ''' relative db\ path.
    ''' </summary>
    Public sorc_Data_all As String = Application.StartupPath & "\db"
    Public path_sav_all As String = ""
    Sub backup_all_db()
        Dim dlg_Backup As New FolderBrowserDialog
        Dim d As String = Today.ToString("dd-MM-yyyy")
        If dlg_Backup.ShowDialog = vbOK Then
            path_sav_all = dlg_Backup.SelectedPath
            My.Computer.FileSystem.CreateDirectory(path_sav_all & "\db")
            My.Computer.FileSystem.CopyDirectory(sorc_Data_all, (path_sav_all & "\Backup"), True)
            MsgBox("تم النسخ بنجاح ", MsgBoxStyle.OkOnly, "رسالة تنبية !")
        End If
    End Sub
    Sub unbackup_All_Data()
        Dim dlg_unBackup As New FolderBrowserDialog
        If dlg_unBackup.ShowDialog = vbOK Then
            path_sav_all = dlg_unBackup.SelectedPath
            ' Merges the chosen folder's contents into the data folder, and files with the same
            ' names are replaced.
            My.Computer.FileSystem.CopyDirectory(path_sav_all, sorc_Data_all, True)
            MsgBox("تم الاسترجاع بنجاح ", MsgBoxStyle.OkOnly, "رسالة تنبية !")
        End If
    End Sub
    Sub unbackup_onFile()
        Dim dlg_unBackup As New OpenFileDialog()
        dlg_unBackup.Filter = "Access |*.mdb"
        If dlg_unBackup.ShowDialog = vbOK Then
            path_sav_all = dlg_unBackup.FileName
            ' The chosen .mdb is always written as the live database, whatever its own name.
            Dim target_file As String = sorc_Data_all & "\" & Quarinor_Main
            My.Computer.FileSystem.CopyFile(path_sav_all, target_file, True)
            MsgBox("تم الإسترجاع بنجاح ", MsgBoxStyle.OkOnly, "رسالة تنبية !")
        End If
    End Sub
End Module
