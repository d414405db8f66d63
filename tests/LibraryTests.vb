''' <summary>
''' These xUnit facts check three things: that window style flags combine with Or and test with And,
''' that the subject fields of mdlSubject_E read back and can be reassigned, and that
''' MySettings.Default keeps returning one synchronized instance whose Save and Reload run without
''' throwing.
''' </summary>
Public Class LibraryTests

    <Fact>
    Public Sub WindowStylesCombineWithOrAndTestWithAnd()
        Dim style = WindowMenuBehaviors.WindowStyleFlag.WS_SYSMENU Or WindowMenuBehaviors.WindowStyleFlag.WS_MINIMIZEBOX
        Assert.Equal(WindowMenuBehaviors.WindowStyleFlag.WS_MINIMIZEBOX, style And WindowMenuBehaviors.WindowStyleFlag.WS_MINIMIZEBOX)
        Assert.Equal(0UI, CUInt(style And WindowMenuBehaviors.WindowStyleFlag.WS_MAXIMIZEBOX))
    End Sub

    <Fact>
    Public Sub SubjectFieldsReadBackAndTakeNewValues()
        Assert.Equal("Z", MY_SUBJECT_CODE)
        Assert.Equal("総合", MY_SUBJECT_JPN)
        Assert.Equal("General", MY_SUBJECT_ENG)
        MY_SUBJECT_CODE = "Y"
        Try
            Assert.Equal("Y", mdlSubject_E.MY_SUBJECT_CODE)
        Finally
            ' The field is shared module state, so "Z" is restored even when the assertion fails,
            ' keeping other tests' expected value.
            MY_SUBJECT_CODE = "Z"
        End Try
    End Sub

    <Fact>
    Public Sub SettingsDefaultIsOneSynchronizedObjectThatSavesAndReloads()
        Dim settings = MySettings.Default
        Assert.Same(settings, MySettings.Default)
        Assert.True(settings.IsSynchronized)
        settings.Save()
        settings.Reload()
    End Sub

End Class
