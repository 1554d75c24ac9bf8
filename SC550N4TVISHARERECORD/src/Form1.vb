' Opens one capture device through QCAP.NET when the form loads, showing video in
' m_statDisplayWindow0, sets it to PAL-B and starts it, then stops and destroys it when the form
' closes. The device handle lives in m_pDevices, which both HwInitialize and HwUnInitialize use;
' only slot 0 of the four-entry arrays is ever touched.
Imports QCAP.NET
Partial Public Class Form1
    Public m_pDevices As UInt32() = New UInt32(3) {}


    Public b_IsStartRecord As UInt32() = New UInt32(3) {}
    Public m_strFormatChangedOutput As String() = {"", "", "", ""}
    Public m_bNoSignal As Boolean() = {True, True, True, True}
    Public b_bitmap As Boolean() = New Boolean(3) {}
    Private pDstABGRBuffer As Integer() = New Integer(3) {}
    Public b_HeapAlloc As Boolean() = New Boolean(3) {}
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dwIndex As UInt32 = 0
        ' The range 0 To 0 clears only slot 0.
        For dwIndex = 0 To 0
            m_pDevices(dwIndex) = 0
        Next
        HwInitialize()


    End Sub


    Private Sub Form1_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        HwUnInitialize()
    End Sub

    Public Sub HwInitialize()

        Dim dwIndex As UInt32 = 0
        Dim strDescription As String = "TW6802 PCI"
        EXPORTS.QCAP_CREATE(strDescription,
                            0, CUInt(m_statDisplayWindow0.Handle.ToInt32), m_pDevices(0), 1, 0)

        For dwIndex = 0 To 0

            ' The video standard is set before QCAP_RUN starts the device.
            EXPORTS.QCAP_SET_VIDEO_STANDARD(m_pDevices(dwIndex), EXPORTS.VideoStandardTypeEnum.QCAP_STANDARD_TYPE_PAL_B)

            EXPORTS.QCAP_RUN(m_pDevices(dwIndex))
        Next

    End Sub

    Public Sub HwUnInitialize()

        Dim dwIndex As UInt32 = 0

        For dwIndex = 0 To 0
            ' A zero handle means no device was created, so stop and destroy are skipped.
            If m_pDevices(dwIndex) <> 0 Then
                ' The device is stopped before it is destroyed.
                EXPORTS.QCAP_STOP(m_pDevices(dwIndex))
                EXPORTS.QCAP_DESTROY(m_pDevices(dwIndex))
            End If
        Next

    End Sub
End Class
