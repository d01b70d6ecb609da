Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Finding the installation: Module_ALL.GetAppPath, which every program calls first.</summary>
Public Class StartTests
    <Fact>
    Public Sub GetAppPath_WithoutRegistryValue_ReturnsMinusOne()
        ' With the value removed GetAppPath returns -1; the assembly setting above keeps tests
        ' from running in parallel while this shared value changes.
        TestInstall.RemoveRegistryValue()
        Assert.Equal(-1, M_傷病名.Module_ALL.GetAppPath())
    End Sub

    <Fact>
    Public Sub GetAppPath_WithRegistryValue_SetsThePathsWithTrailingBackslash()
        Using install As New TestInstall()
            ' Inside a TestInstall the value exists, so GetAppPath returns 0 and fills the path
            ' fields used below.
            Assert.Equal(0, M_傷病名.Module_ALL.GetAppPath())
            Assert.Equal(install.Root & "\Exe\環境設定.INI", M_傷病名.Module_ALL.環境INI_Path)
            Assert.Equal(install.Root & "\Data\", M_傷病名.Module_ALL.DATA_Path)
            Assert.Equal(install.Root & "\Reports\", M_傷病名.Module_ALL.Report_Path)
            ' Unlike the Data and Reports paths, Exe_Path has no trailing backslash, and the INI
            ' path adds one itself.
            Assert.Equal(install.Root & "\Exe", M_傷病名.Module_ALL.Exe_Path)
        End Using
    End Sub
End Class
