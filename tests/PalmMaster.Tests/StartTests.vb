Imports Palm_Master

<TestFixture, Order(1)>
Public Class StartTests

    <Test, Apartment(Threading.ApartmentState.STA)>
    Public Sub WithoutTheCdCheckCDAsksForItAndPalmMasterNeverOpens()
        ' Under Mono, Loading's kernel32 drive scan fails and says so in a message box.
        Harness.Answer("OK")
        F.Loading.Show()
        Harness.Pump(6500)
        Assert.That(F.CheckCD.Visible, [Is].True)
        Assert.That(F.CheckCD.az, [Is].EqualTo(""))
        Assert.That(F.Loading.Visible, [Is].False)
        Assert.That(Application.OpenForms.OfType(Of PalmMaster)().Any(), [Is].False)
        F.CheckCD.Close()
        Harness.Pump()
        Assert.That(Application.OpenForms.OfType(Of PalmMaster)().Any(), [Is].False)
    End Sub
End Class
