''' <summary>
''' Shows Form1 as the program does, against the stand-in of QCAP.dll, and asks the library
''' through EXPORTS whether the device handle that Form1 keeps is known.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub Load_creates_a_device_the_library_knows()
        Dim form As New Form1()
        form.Show()
        Dim pDevice As UInt32 = form.m_pDevices(0)

        Assert.NotEqual(0UI, pDevice)
        Assert.Equal(EXPORTS.ResultOfFunction.QCAP_RS_SUCCESSFUL,
                     EXPORTS.QCAP_SET_VIDEO_STANDARD(pDevice, EXPORTS.VideoStandardTypeEnum.QCAP_STANDARD_TYPE_PAL_B))
        form.Close()
    End Sub

    <Fact>
    Public Sub Closing_destroys_the_device()
        Dim form As New Form1()
        form.Show()
        Dim pDevice As UInt32 = form.m_pDevices(0)
        form.Close()

        Assert.NotEqual(0UI, pDevice)
        Assert.Equal(EXPORTS.ResultOfFunction.QCAP_RS_ERROR_INVALID_DEVICE,
                     EXPORTS.QCAP_SET_VIDEO_STANDARD(pDevice, EXPORTS.VideoStandardTypeEnum.QCAP_STANDARD_TYPE_PAL_B))
    End Sub

End Class
