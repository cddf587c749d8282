Public Class LicenseSerialTests

    ' The machine serial is built from this machine's identifiers (WMI stand-in); it must not
    ' throw and must not change between calls. The constructor (database, trial files) is not
    ' needed for it.
    <Fact>
    Public Sub ComputeSerialNumber_GivesTheSameSerialTwice()
        Dim lic = CType(Runtime.Serialization.FormatterServices.GetUninitializedObject(GetType(cLicense)), cLicense)

        Dim serial As String = lic.ComputeSerialNumber()

        Assert.StartsWith("STT3-", serial)
        Assert.True(serial.Length > "STT3-".Length)
        Assert.Equal(serial, lic.ComputeSerialNumber())
    End Sub

End Class
