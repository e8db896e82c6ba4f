''' <summary>
''' xUnit facts covering bitwise flag combination, unqualified subject constants, and the shared
''' synchronized MySettings.Default.
''' </summary>
Public Class JobTests
    <Fact>
    Sub FlagsCombineWithOrAndTestWithAnd()
        Dim flags = WindowStyleFlag.WS_SYSMENU Or WindowStyleFlag.WS_MAXIMIZEBOX
        ' OR merges both bits into &H90000.
        Assert.Equal(&H90000UI, CUInt(flags))
        Assert.Equal(WindowStyleFlag.WS_SYSMENU, flags And WindowStyleFlag.WS_SYSMENU)
        ' Masking with an absent flag yields zero.
        Assert.Equal(0UI, CUInt(flags And WindowStyleFlag.WS_MINIMIZEBOX))
    End Sub

    <Fact>
    Sub SubjectConstantsReadUnqualified()
        Assert.Equal("M", MY_SUBJECT_CODE)
        Assert.Equal("Mathematics", MY_SUBJECT_ENG)
        Assert.NotEmpty(MY_SUBJECT_JPN)
        Assert.NotEmpty(MY_SERIAL_MASTER)
    End Sub

    <Fact>
    Sub SettingsDefaultIsOneSynchronizedInstance()
        ' Assert.Same compares references, so Default must return one object.
        Assert.Same(MySettings.Default, MySettings.Default)
        Assert.True(MySettings.Default.IsSynchronized)
    End Sub
End Class
