Imports SmartGen
Imports HED400
Imports Xunit

Public Class HED400Tests

    <Fact>
    Public Sub ReadConfigurationFillsTheBlocksFromTheController()
        Using link As New ControllerLink("HED400", "1100 55" & vbLf & "1305 77" & vbLf)
            Common.ComCmd.RConfig = True
            link.CycleUntil(Function() Not Common.ComCmd.RConfig)
            Assert.Equal(55US, Define_HED300.BigConfig_1100.ConfigList(0).IndataValue)
            Assert.Equal(77US, Define_HED300.BigConfig_1300.ConfigList(5).IndataValue)
        End Using
    End Sub

End Class
