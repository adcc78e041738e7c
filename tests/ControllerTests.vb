''' <summary>The controller's error paths that every job rests on.</summary>
Public Class ControllerTests

    <Test> Public Sub OpenFailsWhenTheControllerIsAbsent()
        ' The variable is cleared again in Finally, so a failing assertion cannot leave later
        ' tests with an absent controller.
        Environment.SetEnvironmentVariable("DC590B_ABSENT", "1")
        Try
            Assert.That(New FTDIinterface().FTDIopenbyname("USB SERIAL CONTROLLER"), [Is].EqualTo("Open failed"))
        Finally
            Environment.SetEnvironmentVariable("DC590B_ABSENT", Nothing)
        End Try
    End Sub

    <Test> Public Sub ReceiveFailsWhenFewerBytesArriveThanAwaited()
        Dim controller As New FTDIinterface()
        Assert.That(controller.FTDIopenbyname("USB SERIAL CONTROLLER"), [Is].EqualTo("Open Success"))
        controller.FTDIsend("sS68S10sS69Rp")
        ' Four bytes are awaited after a single read command, and afterwards FTDIbusy must be
        ' False, so a failed read does not leave the controller marked busy.
        Assert.That(controller.FTDIreceive(4), [Is].EqualTo("Read failed"))
        Assert.That(controller.FTDIbusy, [Is].False)
        controller.FTDIclose()
    End Sub
End Class
