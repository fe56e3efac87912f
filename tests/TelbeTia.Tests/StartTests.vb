''' <summary>The start, and the registration check it runs.</summary>
Public Class StartTests
    Inherits TestBase

    <Fact>
    Public Sub Start_WithNoKey_DisablesTheMenuAndOpensRegistration()
        Dim main As New TelbeTia.Form_Main()
        ' Showing the main form with no key opens F_Regiset and disables the menu, but the school
        ' name still loads.
        main.Show()
        Assert.Contains("F_Regiset", Dialogs)
        Assert.False(main.MenuStrip1.Enabled)
        Assert.Equal("مدرستي", TelbeTia.MyVariables.School_name_v)
        main.Close()
    End Sub

    <Fact>
    Public Sub CheckApp_RefusesNoKeyAndAWrongKey()
        Dim cls As New TelbeTia.SydanexClass()
        ' checkApp refuses an empty key and a wrong key even while AppActive is True.
        TelbeTia.My.Settings.PCSerialNumber = ""
        TelbeTia.My.Settings.AppActive = True
        Assert.False(cls.checkApp())
        TelbeTia.My.Settings.PCSerialNumber = "not-the-key"
        Assert.False(cls.checkApp())
        ' Reload discards the changed settings so they do not carry into other tests. CodePc must
        ' match across two instances, so it does not depend on the instance.
        TelbeTia.My.Settings.Reload()
        Assert.Equal(cls.CodePc(), New TelbeTia.SydanexClass().CodePc())
        Assert.False(cls.TrialVersion())
    End Sub
End Class
