''' <summary>
''' An xUnit test that passes only when OSSupport.NativeTLS12 returns True on the machine running
''' it.
''' </summary>
Public Class OSSupportTests

    <Fact>
    Public Sub NativeTLS12_IsTrueOnThisMachine()
        Assert.True(AdvancedMouseManager.OSSupport.NativeTLS12())
    End Sub

End Class
