' Gives managed code typed access to the native QCAP.dll: enums name the 32-bit codes its
' functions return and accept, and Declare statements bind five of its exports. Every enum is
' backed by UInteger, so its values cross into native code as unsigned 32-bit numbers. Declare
' members are implicitly Shared, so callers use EXPORTS.QCAP_RUN and the like without an instance.
' A device handle is written into QCAP_CREATE's ByRef pDevice and passed back to
' QCAP_SET_VIDEO_STANDARD, QCAP_RUN, QCAP_STOP and QCAP_DESTROY, and each of the five returns a
' ResultOfFunction.
Partial Public Class EXPORTS

    ''' <summary>
    ''' Zero is success and every other member is a failure, so callers test for equality with
    ''' QCAP_RS_SUCCESSFUL. Codes &amp;H1 to &amp;H11 run consecutively, while the network connect
    ''' failures set the top bit instead.
    ''' </summary>
    Public Enum ResultOfFunction As UInteger

        QCAP_RS_SUCCESSFUL = &H0
        QCAP_RS_ERROR_GENERAL = &H1
        QCAP_RS_ERROR_OUT_OF_MEMORY = &H2
        QCAP_RS_ERROR_OUT_OF_RESOURCE = &H3
        QCAP_RS_ERROR_INVALID_DEVICE = &H4
        QCAP_RS_ERROR_INVALID_PARAMETER = &H5
        QCAP_RS_ERROR_NON_SUPPORT = &H6
        QCAP_RS_ERROR_TIMEOUT = &H7

        QCAP_RS_ERROR_INVALID_ANIMATION_SCRIPT = &H8

        QCAP_RS_ERROR_NO_SIGNAL_DETECTED = &H9
        QCAP_RS_ERROR_NEED_MORE_DATA = &HA

        QCAP_RS_ERROR_CONNECT_FAIL = &HB
        QCAP_RS_ERROR_FILE_ACCESS_FAIL = &HC

        QCAP_RS_ERROR_NETWORK_ACCESS_FAIL = &HD

        QCAP_RS_ERROR_FILE_IS_BOX_MOVED = &HE

        QCAP_RS_ERROR_FRAME_IS_COPIED = &HF

        QCAP_RS_ERROR_VIDEO_ENCODER_ACCESS_FAIL = &H10
        QCAP_RS_ERROR_AUDIO_ENCODER_ACCESS_FAIL = &H11

        ''' <summary>
        ''' The UI suffix is required because a bare &amp;H80000000 is an Integer literal worth
        ''' -2147483648, which cannot be a UInteger constant. These four codes are the only ones
        ''' with bit 31 set, so (result And &amp;H80000000UI) &lt;&gt; 0 picks them out.
        ''' </summary>
        QCAP_RS_ERROR_NETWORK_CONNECT_UNKNOWN_FAIL = &H80000000UI

        QCAP_RS_ERROR_NETWORK_CONNECT_URL_FAIL = &H80000001UI
        QCAP_RS_ERROR_NETWORK_CONNECT_PASSWORD_FAIL = &H80000002UI
        QCAP_RS_ERROR_NETWORK_CONNECT_SESSION_NAME_FAIL = &H80000003UI

    End Enum

    ''' <summary>
    ''' Members are bit patterns that can be joined with Or. The SKIP_RECORD_NUM values share
    ''' &amp;H2 and each adds one bit from 16 to 19. The RESET_RECORD_NUM values share &amp;H10 and
    ''' each adds a bit from 24 to 27. For example, SKIP_RECORD_NUM_00 Or SKIP_RECORD_NUM_01 Or
    ''' SKIP_DISPLAY is &amp;H10002 Or &amp;H20002 Or &amp;H4 = &amp;H30006.
    ''' </summary>
    Public Enum ReturnOfCallbackEnum As UInteger

        QCAP_RT_OK = &H0
        QCAP_RT_FAIL = &H1

        QCAP_RT_SKIP_RECORD_NUM_00 = &H10002
        QCAP_RT_SKIP_RECORD_NUM_01 = &H20002
        QCAP_RT_SKIP_RECORD_NUM_02 = &H40002
        QCAP_RT_SKIP_RECORD_NUM_03 = &H80002
        QCAP_RT_SKIP_DISPLAY = &H4
        QCAP_RT_SKIP_CLONE_DISPLAY = &H8

        QCAP_RT_RESET_RECORD_NUM_00 = &H1000010
        QCAP_RT_RESET_RECORD_NUM_01 = &H2000010
        QCAP_RT_RESET_RECORD_NUM_02 = &H4000010
        QCAP_RT_RESET_RECORD_NUM_03 = &H8000010
    End Enum

    ''' <summary>
    ''' Each specific standard is a single bit, but the list is not in bit order: PAL_M (&amp;H200)
    ''' and PAL_60 (&amp;H800) come before PAL_B (&amp;H10). AUTO takes bit 31 and so needs the UI
    ''' suffix.
    ''' </summary>
    Public Enum VideoStandardTypeEnum As UInteger

        QCAP_STANDARD_TYPE_NTSC_M = &H1
        QCAP_STANDARD_TYPE_NTSC_M_J = &H2
        QCAP_STANDARD_TYPE_NTSC_433 = &H4
        QCAP_STANDARD_TYPE_PAL_M = &H200
        QCAP_STANDARD_TYPE_PAL_60 = &H800
        QCAP_STANDARD_TYPE_PAL_B = &H10
        QCAP_STANDARD_TYPE_PAL_D = &H20
        QCAP_STANDARD_TYPE_PAL_G = &H40
        QCAP_STANDARD_TYPE_PAL_H = &H80
        QCAP_STANDARD_TYPE_PAL_I = &H100
        QCAP_STANDARD_TYPE_PAL_N = &H400
        QCAP_STANDARD_TYPE_PAL_N_COMBO = &H100000

        QCAP_STANDARD_TYPE_AUTO = &H80000000UI

    End Enum

    Public Enum RecordEntropyEnum As UInteger

        QCAP_RECORD_ENTROPY_CAVLC = &H0
        QCAP_RECORD_ENTROPY_CABAC = &H1

    End Enum

    Public Enum RecordComplexityEnum As UInteger

        QCAP_RECORD_COMPLEXITY_0 = &H0
        QCAP_RECORD_COMPLEXITY_1 = &H1
        QCAP_RECORD_COMPLEXITY_2 = &H2
        QCAP_RECORD_COMPLEXITY_3 = &H3
        QCAP_RECORD_COMPLEXITY_4 = &H4
        QCAP_RECORD_COMPLEXITY_5 = &H5
        QCAP_RECORD_COMPLEXITY_6 = &H6
        QCAP_RECORD_COMPLEXITY_OBS_DEFAULT = &H7

    End Enum

    Public Enum RecordLevelEnum As UInteger

        ''' <summary>
        ''' Each value is the level times ten: LEVEL_31 (level 3.1) is &amp;H1F = 31 and LEVEL_4
        ''' is &amp;H28 = 40. LEVEL_1B is 9, so it sorts below LEVEL_1 even though it is listed
        ''' after it.
        ''' </summary>
        QCAP_RECORD_LEVEL_1 = &HA
        QCAP_RECORD_LEVEL_1B = &H9
        QCAP_RECORD_LEVEL_11 = &HB
        QCAP_RECORD_LEVEL_12 = &HC
        QCAP_RECORD_LEVEL_13 = &HD
        QCAP_RECORD_LEVEL_2 = &H14
        QCAP_RECORD_LEVEL_21 = &H15
        QCAP_RECORD_LEVEL_22 = &H16
        QCAP_RECORD_LEVEL_3 = &H1E
        QCAP_RECORD_LEVEL_31 = &H1F
        QCAP_RECORD_LEVEL_32 = &H20
        QCAP_RECORD_LEVEL_4 = &H28
        QCAP_RECORD_LEVEL_41 = &H29
        QCAP_RECORD_LEVEL_42 = &H2A
        QCAP_RECORD_LEVEL_50 = &H32
        QCAP_RECORD_LEVEL_51 = &H33
        QCAP_RECORD_LEVEL_52 = &H34
        QCAP_RECORD_LEVEL_60 = &H3C
        QCAP_RECORD_LEVEL_61 = &H3D
        QCAP_RECORD_LEVEL_62 = &H3E

    End Enum

    Public Enum RecordModeEnum As UInteger

        QCAP_RECORD_MODE_VBR = &H0
        QCAP_RECORD_MODE_CBR = &H1
        QCAP_RECORD_MODE_ABR = &H2
        QCAP_RECORD_MODE_CQP = &H3
        QCAP_RECORD_MODE_LOSSLESS = &H4

    End Enum

    Public Enum RecordProfileEnum As UInteger

        QCAP_RECORD_PROFILE_BASELINE = &H0
        QCAP_RECORD_PROFILE_MAIN = &H1
        QCAP_RECORD_PROFILE_HIGH = &H2
        QCAP_RECORD_PROFILE_CONSTRAINED_BASELINE = &H3
        QCAP_RECORD_PROFILE_CONSTRAINED_HIGH = &H4

    End Enum

    ''' <summary>
    ''' Values do not follow listing order: H264 is 0 and MPEG2 is 1. RAW and RAW_NATIVE are both 4,
    ''' so a comparison against one also matches the other, and ToString on 4 yields only one name.
    ''' The per-pixel-format raw values occupy &amp;H14 to &amp;H18.
    ''' </summary>
    Public Enum VideoEncoderFormatEnum As UInteger

        QCAP_ENCODER_FORMAT_MPEG2 = &H1
        QCAP_ENCODER_FORMAT_H264 = &H0
        QCAP_ENCODER_FORMAT_H264_3D = &H2
        QCAP_ENCODER_FORMAT_H264_VC = &H3
        QCAP_ENCODER_FORMAT_RAW = &H4
        QCAP_ENCODER_FORMAT_RAW_NATIVE = &H4
        QCAP_ENCODER_FORMAT_H265 = &H5
        QCAP_ENCODER_FORMAT_RAW_YUY2 = &H14
        QCAP_ENCODER_FORMAT_RAW_UYVY = &H15
        QCAP_ENCODER_FORMAT_RAW_YV12 = &H16
        QCAP_ENCODER_FORMAT_RAW_I420 = &H17
        QCAP_ENCODER_FORMAT_RAW_Y800 = &H18

    End Enum

    Public Enum ScaleStyleEnum As UInteger

        QCAP_SCALE_STYLE_STRETCH = &H0
        QCAP_SCALE_STYLE_FIT = &H1
        QCAP_SCALE_STYLE_FILL = &H2

    End Enum

    Public Enum StereoBufferTypeEnum As UInteger

        QCAP_3D_STEREO_BUFFER_SIDE_BY_SIDE = &H0
        QCAP_3D_STEREO_BUFFER_TOP_BOTTOM = &H1
        QCAP_3D_STEREO_BUFFER_LINE_BY_LINE = &H2

    End Enum

    Public Enum StereoDisplayModeEnum As UInteger

        QCAP_3D_STEREO_DISPLAY_MODE_SIDE_BY_SIDE = &H0
        QCAP_3D_STEREO_DISPLAY_MODE_TOP_BOTTOM = &H1
        QCAP_3D_STEREO_DISPLAY_MODE_LINE_BY_LINE = &H2
        QCAP_3D_STEREO_DISPLAY_MODE_LEFT_ONLY = &H3
        QCAP_3D_STEREO_DISPLAY_MODE_RIGHT_ONLY = &H4

    End Enum

    Public Enum SoftwareDeinterlaceTypeEnum As UInteger

        QCAP_SOFTWARE_DEINTERLACE_TYPE_BLENDING = &H0
        QCAP_SOFTWARE_DEINTERLACE_TYPE_MOTION_ADAPTIVE = &H1
        QCAP_SOFTWARE_DEINTERLACE_TYPE_FILTER_TRIANGLE = &H2
        QCAP_SOFTWARE_DEINTERLACE_TYPE_BOB = &H3
        QCAP_SOFTWARE_DEINTERLACE_TYPE_ADVANCED_3D_ADAPTIVE = &H4
        ''' <summary>
        ''' BEST_QUALITY has the same value as ADVANCED_3D_ADAPTIVE, so both names pass the same
        ''' number. MEDICAL_RGB_REPACK at &amp;H10 stands apart from the consecutive 0 to 4 range.
        ''' </summary>
        QCAP_SOFTWARE_DEINTERLACE_TYPE_BEST_QUALITY = &H4
        QCAP_SOFTWARE_DEINTERLACE_TYPE_MEDICAL_RGB_REPACK = &H10

    End Enum

    Public Enum RecordFlagEnum As UInteger

        ''' <summary>
        ''' FULL is FILE (1) Or ENCODE (2) Or DISPLAY (4) = 7, and it does not include DECODE (8).
        ''' From &amp;H10 upward each flag is its own bit, so each can be added with Or; for
        ''' example, FULL Or VIDEO_ONLY = &amp;H17.
        ''' </summary>
        QCAP_RECORD_FLAG_FULL = &H7
        QCAP_RECORD_FLAG_FILE = &H1
        QCAP_RECORD_FLAG_ENCODE = &H2
        QCAP_RECORD_FLAG_DISPLAY = &H4
        QCAP_RECORD_FLAG_DECODE = &H8
        QCAP_RECORD_FLAG_VIDEO_ONLY = &H10

        QCAP_RECORD_FLAG_AUDIO_ONLY = &H20

        QCAP_RECORD_FLAG_VIDEO_USE_IDEAL_TIMESTAMP = &H40

        QCAP_RECORD_FLAG_AUDIO_USE_IDEAL_TIMESTAMP = &H80

        QCAP_RECORD_FLAG_INGNORE_FORMAT_CHANGED = &H100

        QCAP_RECORD_FLAG_SYNCHRONIZED_RECORD = &H200

        QCAP_RECORD_FLAG_VIDEO_USE_MEDIA_TIMER = &H400

        QCAP_RECORD_FLAG_AUDIO_USE_MEDIA_TIMER = &H800

    End Enum

    Public Enum SequenceStyleEnum As UInteger

        QCAP_SEQUENCE_STYLE_FOREMOST = 0

        QCAP_SEQUENCE_STYLE_BEFORE_ENCODE = 1

        QCAP_SEQUENCE_STYLE_AFTERMOST = 2

    End Enum

    Public Enum SerialPortFlowControlEnum As UInteger

        QCAP_SERIAL_PORT_FLOW_CONTROL_NONE = &H0
        QCAP_SERIAL_PORT_FLOW_CONTROL_CTS_RTS = &H1
        QCAP_SERIAL_PORT_FLOW_CONTROL_CTS_DTR = &H2
        QCAP_SERIAL_PORT_FLOW_CONTROL_DSR_RTS = &H3
        QCAP_SERIAL_PORT_FLOW_CONTROL_DSR_DTR = &H4
        QCAP_SERIAL_PORT_FLOW_CONTROL_XON_XOFF = &H5

    End Enum

    Public Enum SerialPortParityEnum As UInteger

        QCAP_SERIAL_PORT_PARITY_CHECK_NONE = &H0
        QCAP_SERIAL_PORT_PARITY_CHECK_ODD = &H1
        QCAP_SERIAL_PORT_PARITY_CHECK_EVEN = &H2
        QCAP_SERIAL_PORT_PARITY_CHECK_MARK = &H3
        QCAP_SERIAL_PORT_PARITY_CHECK_SPACE = &H4

    End Enum

    Public Enum SerialPortSignalTypeEnum As UInteger

        QCAP_SERIAL_PORT_SIGNAL_TYPE_CLEAR_DTR = &H0
        QCAP_SERIAL_PORT_SIGNAL_TYPE_CLEAR_RTS = &H1
        QCAP_SERIAL_PORT_SIGNAL_TYPE_SET_DTR = &H2
        QCAP_SERIAL_PORT_SIGNAL_TYPE_SET_RTS = &H3
        QCAP_SERIAL_PORT_SIGNAL_TYPE_SET_XOFF = &H4
        QCAP_SERIAL_PORT_SIGNAL_TYPE_SET_XON = &H5
        QCAP_SERIAL_PORT_SIGNAL_TYPE_SET_BREAK = &H6
        QCAP_SERIAL_PORT_SIGNAL_TYPE_CLEAR_BREAK = &H7

    End Enum

    Public Enum SerialPortStopBitsEnum As UInteger

        ''' <summary>
        ''' STOP_BITS_ONE is 0 here, whereas One is 1 in System.IO.Ports.StopBits, so a value cannot
        ''' be cast directly between the two enums.
        ''' </summary>
        QCAP_SERIAL_PORT_STOP_BITS_ONE = &H0
        QCAP_SERIAL_PORT_STOP_BITS_ONE_POINT_FIVE = &H1
        QCAP_SERIAL_PORT_STOP_BITS_TWO = &H2

    End Enum

    ''' <summary>
    ''' LEFT and NEAR share 0, and RIGHT and FAR share 2, so each pair is one value under two names,
    ''' and ToString returns only one of them.
    ''' </summary>
    Public Enum StringAlignmentEnum As UInteger

        QCAP_STRING_ALIGNMENT_STYLE_LEFT = &H0
        QCAP_STRING_ALIGNMENT_STYLE_NEAR = &H0
        QCAP_STRING_ALIGNMENT_STYLE_CENTER = &H1
        QCAP_STRING_ALIGNMENT_STYLE_RIGHT = &H2
        QCAP_STRING_ALIGNMENT_STYLE_FAR = &H2

    End Enum

    ''' <summary>
    ''' Opens channel iChannelNum of the device named pszDescription, previewing into the window
    ''' hPreviewWindow, and gives back its handle in pDevice for the calls below.
    ''' </summary>
    Public Declare Function QCAP_CREATE Lib "QCAP.dll" (pszDescription As String,
                                                        iChannelNum As UInt32,
                                                        hPreviewWindow As UInt32,
                                                        ByRef pDevice As UInt32,
                                                        bFlag1 As UInt32,
                                                        bFlag2 As UInt32) As ResultOfFunction

    ''' <summary>
    ''' The enum is marshaled as its underlying UInteger, so QCAP_STANDARD_TYPE_AUTO reaches native
    ''' code as &amp;H80000000.
    ''' </summary>
    Public Declare Function QCAP_SET_VIDEO_STANDARD Lib "QCAP.dll" (pDevice As UInt32,
                                                                    nVideoStandard As VideoStandardTypeEnum) As ResultOfFunction

    Public Declare Function QCAP_RUN Lib "QCAP.dll" (pDevice As UInt32) As ResultOfFunction

    Public Declare Function QCAP_STOP Lib "QCAP.dll" (pDevice As UInt32) As ResultOfFunction

    ''' <summary>
    ''' Takes the handle QCAP_CREATE returned, and this class keeps no copy of it, so the caller
    ''' holds the handle and chooses when to pass it here.
    ''' </summary>
    Public Declare Function QCAP_DESTROY Lib "QCAP.dll" (pDevice As UInt32) As ResultOfFunction

End Class
