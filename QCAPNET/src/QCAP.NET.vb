' Declares, inside EXPORTS, the named numeric constants and callback signatures for a capture,
' encoding, broadcast and recording API. The enumerations cover font styles, network protocols,
' encoders and decoders, color ranges and color spaces, input sources, scaling modes and broadcast
' option bits. The delegates define the functions that deliver frames, compressed streams, file
' results, format changes, progress and WebRTC events. Every delegate returns ReturnOfCallbackEnum
' and takes pUserData As UInt32 as its last parameter, and handles and buffer addresses are passed
' as UInt32 values. The file holds no executable code or shared state, and its types are referred
' to as EXPORTS.Name.
Partial Public Class EXPORTS

    ''' <summary>
    ''' Bold (1), italic (2), underline (4) and strikeout (8) each use a separate bit, and
    ''' BOLDITALIC is 3, which equals BOLD Or ITALIC, so styles combine with Or; bold plus underline
    ''' is 1 Or 4 = 5. No member equals 5 and the type has no Flags attribute, so ToString on that
    ''' value gives "5". REGULAR is 0, so (style And REGULAR) is 0 for every style; test for it with
    ''' = instead.
    ''' </summary>
    Public Enum FontStyleEnum As UInteger
        '
        'Font Style : Regular
        '
        QCAP_FONT_STYLE_REGULAR = 0
        '
        'Font Style : Bold
        '
        QCAP_FONT_STYLE_BOLD = 1
        '
        'Font Style : Italic
        '
        QCAP_FONT_STYLE_ITALIC = 2
        '
        'Font Style : BoldItalic
        '
        QCAP_FONT_STYLE_BOLDITALIC = 3
        '
        'Font Style : Underline
        '
        QCAP_FONT_STYLE_UNDERLINE = 4
        '
        'Font Style : Strikeout
        '
        QCAP_FONT_STYLE_STRIKEOUT = 8
    End Enum

    ''' <summary>
    ''' These are exclusive choices numbered 0 to 2, not bits. Combining them with Or gives
    ''' nonsense: UDP Or TCP is 1, which is just TCP, and TCP Or HTTP is 3, which matches no member.
    ''' </summary>
    Public Enum BroadCastProtocolEnum As UInteger
        '
        'Protocol : UDP
        '
        QCAP_BROADCAST_PROTOCOL_UDP = 0
        '
        'Protocol : TCP
        '
        QCAP_BROADCAST_PROTOCOL_TCP = 1
        '
        'Protocol : HTTP
        '
        QCAP_BROADCAST_PROTOCOL_HTTP = 2
    End Enum

    ''' <summary>
    ''' AAC and AAC_RAW share the value 1, which Visual Basic allows, so they compare equal and
    ''' Enum.GetName on 1 can return either name. Value 3 is not assigned, so Enum.IsDefined returns
    ''' False for 3 even though CType accepts it.
    ''' </summary>
    Public Enum AudioEncoderFormatEnum As UInteger
        '
        'Encoder Format : PCM
        '
        QCAP_ENCODER_FORMAT_PCM = 0
        '
        'Encoder Format : AAC_RAW
        '
        QCAP_ENCODER_FORMAT_AAC = 1
        ' Alias name QCAP_ENCODER_FORMAT_AAC_RAW.
        QCAP_ENCODER_FORMAT_AAC_RAW = 1
        '
        'Encoder Format : AAC_ADTS
        '
        QCAP_ENCODER_FORMAT_AAC_ADTS = 2
        '
        'Encoder Format : MP2
        '
        QCAP_ENCODER_FORMAT_MP2 = 4
        '
        'Encoder Format : MP3
        '
        QCAP_ENCODER_FORMAT_MP3 = 5
        '
        'Encoder Format : OPUS
        '
        QCAP_ENCODER_FORMAT_OPUS = 6
        '
        'Encoder Format : AC3
        '
        QCAP_ENCODER_FORMAT_AC3 = 7
    End Enum

    ''' <summary>
    ''' The values rise from patient (0) through study and series to image (3). Because of this, a
    ''' numeric comparison such as level &lt; QCAP_DICOM_QUERY_LEVEL_SERIES ranks levels in that
    ''' same order.
    ''' </summary>
    Public Enum DicomQueryLevelEnum As UInteger
        '
        'Query Level : Patient Level
        '
        QCAP_DICOM_QUERY_LEVEL_PATIENT = 0
        '
        'Query Level : Study Level
        '
        QCAP_DICOM_QUERY_LEVEL_STUDY = 1
        '
        'Query Level : Series Level
        '
        QCAP_DICOM_QUERY_LEVEL_SERIES = 2
        '
        'Query Level : Image Level
        '
        QCAP_DICOM_QUERY_LEVEL_IMAGE = 3
    End Enum

    ''' <summary>
    ''' This is a two-value selector: 0 reads a quantity as time and 1 reads it as a frame count.
    ''' Any other number converted into this type matches no member.
    ''' </summary>
    Public Enum FileTimeUnitEnum As UInteger
        '
        'Specifies the time unit is time.
        '
        QCAP_FILE_TIMEUNIT_TIME = 0
        '
        'Specifies the time unit is frame.
        '
        QCAP_FILE_TIMEUNIT_FRAME = 1
    End Enum

    ''' <summary>
    ''' The members are bit flags that are combined with Or and tested with (flags And X) &lt;&gt;
    ''' 0. FULL is 7 = NETWORK (1) Or ENCODE (2) Or DISPLAY (4), so FULL And DECODE is 0 and FULL
    ''' does not include decoding or any higher bit. VIDEO_ONLY Or VIDEO_USE_IDEAL_TIMESTAMP is 16 +
    ''' 64 = 80. The bits 256 and 512 are unused here. FULL is declared first, but Enum.GetValues
    ''' sorts by value and returns NETWORK first.
    ''' </summary>
    Public Enum BroadCastFlagEnum As UInteger
        '
        'Broadcast Flag : All Media Type
        '
        QCAP_BROADCAST_FLAG_FULL = 7
        '
        'Broadcast Flag : Network
        '
        QCAP_BROADCAST_FLAG_NETWORK = 1
        '
        'Broadcast Flag : Encoder
        '
        QCAP_BROADCAST_FLAG_ENCODE = 2
        '
        'Broadcast Flag : Display
        '
        QCAP_BROADCAST_FLAG_DISPLAY = 4
        '
        'Broadcast Flag : Decoder
        '
        QCAP_BROADCAST_FLAG_DECODE = 8
        '
        'Broadcast Flag : Video Only
        '
        QCAP_BROADCAST_FLAG_VIDEO_ONLY = 16
        '
        'Broadcast Flag : Audio Only
        '
        QCAP_BROADCAST_FLAG_AUDIO_ONLY = 32
        '
        'Broadcast Flag : Video Use Ideal Timestamp
        '
        QCAP_BROADCAST_FLAG_VIDEO_USE_IDEAL_TIMESTAMP = 64
        '
        'Broadcast Flag : Audio Use Ideal Timestamp
        '
        QCAP_BROADCAST_FLAG_AUDIO_USE_IDEAL_TIMESTAMP = 128
        '
        'Broadcast Flag : Video Use Media Timer for Frame Rate Control in live source mode
        '
        QCAP_BROADCAST_FLAG_VIDEO_USE_MEDIA_TIMER = 1024
        '
        'Broadcast Flag : Audio Use Media Timer for Frame Rate Control in live source mode
        '
        QCAP_BROADCAST_FLAG_AUDIO_USE_MEDIA_TIMER = 2048
    End Enum

    ''' <summary>
    ''' The numbering 0 to 5 matches EncoderTypeEnum member for member: software, hardware, Intel,
    ''' AMD and then the two NVIDIA entries. Two pairs of aliases share values: AMD_UVD and AMD_VCE
    ''' are both 3, and NVIDIA_NVDEC and NVIDIA_NVENC are both 5. For 3 or 5, ToString can return
    ''' either name of the pair.
    ''' </summary>
    Public Enum DecoderTypeEnum As UInteger
        '
        'Software decoder
        '
        QCAP_DECODER_TYPE_SOFTWARE = 0
        '
        'Hardware decoder
        '
        QCAP_DECODER_TYPE_HARDWARE = 1
        '
        'Intel QSV decoder
        '
        QCAP_DECODER_TYPE_INTEL_MEDIA_SDK = 2
        '
        'AMD UVD decoder
        '
        QCAP_DECODER_TYPE_AMD_UVD = 3
        ' Alias name QCAP_DECODER_TYPE_AMD_VCE.
        QCAP_DECODER_TYPE_AMD_VCE = 3
        '
        'NVIDIA CUDA decoder
        '
        QCAP_DECODER_TYPE_NVIDIA_CUDA = 4
        '
        'NVIDIA NVDEC decoder
        '
        QCAP_DECODER_TYPE_NVIDIA_NVDEC = 5
        ' Alias name QCAP_DECODER_TYPE_NVIDIA_NVENC.
        QCAP_DECODER_TYPE_NVIDIA_NVENC = 5
    End Enum

    ''' <summary>
    ''' The values run 0 to 5 with no gaps or aliases, so each number maps to exactly one name. The
    ''' numbers line up with DecoderTypeEnum, which puts the same vendor at the same value.
    ''' </summary>
    Public Enum EncoderTypeEnum As UInteger
        '
        'Software encoder
        '
        QCAP_ENCODER_TYPE_SOFTWARE = 0
        '
        'Hardware encoder
        '
        QCAP_ENCODER_TYPE_HARDWARE = 1
        '
        'Intel QSV encoder
        '
        QCAP_ENCODER_TYPE_INTEL_MEDIA_SDK = 2
        '
        'AMD VCE encoder
        '
        QCAP_ENCODER_TYPE_AMD_VCE = 3
        '
        'NVIDIA CUDA encoder
        '
        QCAP_ENCODER_TYPE_NVIDIA_CUDA = 4
        '
        'NVIDIA NVENC encoder
        '
        QCAP_ENCODER_TYPE_NVIDIA_NVENC = 5
    End Enum

    ''' <summary>
    ''' This is the only enumeration shown with a signed Integer base, so moving a value to or from
    ''' the UInteger-based types needs an explicit CInt or CUInt under Option Strict. In the listed
    ''' values, each BGR32 variant is its base value plus 2 (0 becomes 2, 1 becomes 3), and each
    ''' ITU601 variant is the limit value plus 4 (1 becomes 5, 3 becomes 7). The values 4 and 6 are
    ''' not assigned.
    ''' </summary>
    Public Enum ColorRangeTypeEnum As Integer
        '
        'Color Range : Full
        '
        QCAP_COLORRANGE_TYPE_FULL = 0
        '
        'Color Range : Limit
        '
        QCAP_COLORRANGE_TYPE_LIMIT = 1
        '
        'Color Range : Full (BGR32)
        '
        QCAP_COLORRANGE_TYPE_FULL_BGR32 = 2
        '
        'Color Range : Limit (BGR32)
        '
        QCAP_COLORRANGE_TYPE_LIMIT_BGR32 = 3
        '
        'Color Range : Limit (ITU601)
        '
        QCAP_COLORRANGE_TYPE_LIMIT_ITU601 = 5
        '
        'Color Range : Limit (ITU601, BGR32)
        '
        QCAP_COLORRANGE_TYPE_LIMIT_ITU601_BGR32 = 7
    End Enum

    ''' <summary>
    ''' Value 0 identifies devices by name and 1 identifies them by serial number. The choice
    ''' decides which kind of text a caller supplies or gets back when picking a device.
    ''' </summary>
    Public Enum DeviceEnumerationTypeEnum As UInteger
        '
        'Enumerate by device name
        '
        QCAP_ENUM_TYPE_DEVICE_NAME = 0
        '
        'Enumerate by serial number
        '
        QCAP_ENUM_TYPE_SERIAL_NUMBER = 1
    End Enum

    ''' <summary>
    ''' Each value is a mode number, not the scale factor itself: 1 selects 2/3, 2 selects 1/2 and 3
    ''' selects 1/4. For a source 1920 pixels wide, those modes give 1280, 960 and 480 pixels.
    ''' Passing 2 does not mean two times.
    ''' </summary>
    Public Enum DownScaleModeEnum As UInteger
        '
        'Down Scale : Off
        '
        QCAP_DOWNSCALE_MODE_OFF = 0
        '
        'Down Scale : 2/3
        '
        QCAP_DOWNSCALE_MODE_2_3 = 1
        '
        'Down Scale : 1/2
        '
        QCAP_DOWNSCALE_MODE_1_2 = 2
        '
        'Down Scale : 1/4
        '
        QCAP_DOWNSCALE_MODE_1_4 = 3
    End Enum

    ''' <summary>
    ''' Delivers one chunk of a client session's audio stream, identified by iSessionNum and stamped
    ''' with dSampleTime. The bytes start at the address in pStreamBuffer and run for
    ''' nStreamBufferLen bytes. Since the address is a plain integer, the runtime copies nothing;
    ''' reading the data needs a conversion to IntPtr and Marshal.Copy. If an instance is handed to
    ''' unmanaged code, keep a reference to it for as long as it may be called, or garbage
    ''' collection can reclaim it.
    ''' </summary>
    Public Delegate Function PF_AUDIO_BROADCAST_CLIENT_CALLBACK(pClient As UInt32,
                                                                iSessionNum As UInt32,
                                                                dSampleTime As Double,
                                                                pStreamBuffer As UInt32,
                                                                nStreamBufferLen As UInt32,
                                                                pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Has the same shape as the client audio callback, except that the first parameter is the
    ''' server handle. Each session number picks out one connection on that server, so one handler
    ''' can serve every session by branching on iSessionNum.
    ''' </summary>
    Public Delegate Function PF_AUDIO_BROADCAST_SERVER_CALLBACK(pServer As UInt32,
                                                                iSessionNum As UInt32,
                                                                dSampleTime As Double,
                                                                pStreamBuffer As UInt32,
                                                                nStreamBufferLen As UInt32,
                                                                pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Carries no data buffer, only dSampleTime and dDelayTime. This is the timer form of the
    ''' server audio callback, used with the broadcast flag bit AUDIO_USE_MEDIA_TIMER (2048).
    ''' </summary>
    Public Delegate Function PF_AUDIO_BROADCAST_SERVER_MEDIA_TIMER_CALLBACK(pServer As UInt32,
                                                                            iSessionNum As UInt32,
                                                                            dSampleTime As Double,
                                                                            dDelayTime As Double,
                                                                            pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Delivers a decoded audio frame as a buffer address and length for a client session. Its
    ''' parameters match the client stream callback one for one, but the first parameter is named
    ''' pDevice.
    ''' </summary>
    Public Delegate Function PF_AUDIO_DECODER_BROADCAST_CLIENT_CALLBACK(pDevice As UInt32,
                                                                        iSessionNum As UInt32,
                                                                        dSampleTime As Double,
                                                                        pFrameBuffer As UInt32,
                                                                        nFrameBufferLen As UInt32,
                                                                        pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Delivers decoded audio frames per server session. Its order of parameters is the same as the
    ''' other server audio callbacks, so one handler written for a frame buffer can be reused by
    ''' changing only the delegate type.
    ''' </summary>
    Public Delegate Function PF_AUDIO_DECODER_BROADCAST_SERVER_CALLBACK(pServer As UInt32,
                                                                        iSessionNum As UInt32,
                                                                        dSampleTime As Double,
                                                                        pFrameBuffer As UInt32,
                                                                        nFrameBufferLen As UInt32,
                                                                        pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Reports decoded audio from a file with no session or frame index, only dSampleTime, the
    ''' frame address and the byte length.
    ''' </summary>
    Public Delegate Function PF_AUDIO_DECODER_FILE_CALLBACK(pDevice As UInt32,
                                                            dSampleTime As Double,
                                                            pFrameBuffer As UInt32,
                                                            nFrameBufferLen As UInt32,
                                                            pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Adds iFrameNum ahead of dSampleTime compared with the plain file decoder callback, so a
    ''' handler can place each frame by number as well as by time.
    ''' </summary>
    Public Delegate Function PF_AUDIO_DECODER_FILE_CALLBACK_EX(pDevice As UInt32,
                                                               iFrameNum As UInt32,
                                                               dSampleTime As Double,
                                                               pFrameBuffer As UInt32,
                                                               nFrameBufferLen As UInt32,
                                                               pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Adds iTrackNum after the session number, so one server session can report several audio
    ''' tracks; a handler has to key on both numbers to keep the tracks apart.
    ''' </summary>
    Public Delegate Function PF_AUDIO_DECODER_MX_BROADCAST_SERVER_CALLBACK(pServer As UInt32,
                                                                           iSessionNum As UInt32,
                                                                           iTrackNum As UInt32,
                                                                           dSampleTime As Double,
                                                                           pFrameBuffer As UInt32,
                                                                           nFrameBufferLen As UInt32,
                                                                           pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Reports decoded audio for one track of a shared recording. It takes no device handle, so
    ''' iRecNum and iTrackNum alone identify where the frame belongs.
    ''' </summary>
    Public Delegate Function PF_AUDIO_DECODER_MX_SHARE_RECORD_CALLBACK(iRecNum As UInt32,
                                                                       iTrackNum As UInt32,
                                                                       dSampleTime As Double,
                                                                       pFrameBuffer As UInt32,
                                                                       nFrameBufferLen As UInt32,
                                                                       pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Reports decoded audio for a shared recording with a single track. It has the parameters of
    ''' the track variant without iTrackNum.
    ''' </summary>
    Public Delegate Function PF_AUDIO_DECODER_SHARE_RECORD_CALLBACK(iRecNum As UInt32,
                                                                    dSampleTime As Double,
                                                                    pFrameBuffer As UInt32,
                                                                    nFrameBufferLen As UInt32,
                                                                    pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Delivers audio frames per server session from the display stage, named after the DISPLAY bit
    ''' (4) in BroadCastFlagEnum. Its parameters match the server decoder callback.
    ''' </summary>
    Public Delegate Function PF_AUDIO_DISPLAY_BROADCAST_SERVER_CALLBACK(pServer As UInt32,
                                                                        iSessionNum As UInt32,
                                                                        dSampleTime As Double,
                                                                        pFrameBuffer As UInt32,
                                                                        nFrameBufferLen As UInt32,
                                                                        pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Delivers display-stage audio frames for a shared recording, keyed by iRecNum alone and
    ''' carrying no device or server handle.
    ''' </summary>
    Public Delegate Function PF_AUDIO_DISPLAY_SHARE_RECORD_CALLBACK(iRecNum As UInt32,
                                                                    dSampleTime As Double,
                                                                    pFrameBuffer As UInt32,
                                                                    nFrameBufferLen As UInt32,
                                                                    pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Delivers a metadata buffer that comes with a client session's audio, with its address and
    ''' length following the same pattern as the stream and frame buffers.
    ''' </summary>
    Public Delegate Function PF_AUDIO_METADATA_BROADCAST_CLIENT_CALLBACK(pDevice As UInt32,
                                                                         iSessionNum As UInt32,
                                                                         dSampleTime As Double,
                                                                         pMetadataBuffer As UInt32,
                                                                         nMetadataBufferLen As UInt32,
                                                                         pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Delivers encoded audio stream data per session and track on a server. iTrackNum sits between
    ''' iSessionNum and dSampleTime, and a handler must keep that order when reading the parameters.
    ''' </summary>
    Public Delegate Function PF_AUDIO_MX_BROADCAST_SERVER_CALLBACK(pServer As UInt32,
                                                                   iSessionNum As UInt32,
                                                                   iTrackNum As UInt32,
                                                                   dSampleTime As Double,
                                                                   pStreamBuffer As UInt32,
                                                                   nStreamBufferLen As UInt32,
                                                                   pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Delivers encoded audio per track of a shared recording. Its parameter list is the server
    ''' track callback without the server handle and session number.
    ''' </summary>
    Public Delegate Function PF_AUDIO_MX_SHARE_RECORD_CALLBACK(iRecNum As UInt32,
                                                               iTrackNum As UInt32,
                                                               dSampleTime As Double,
                                                               pStreamBuffer As UInt32,
                                                               nStreamBufferLen As UInt32,
                                                               pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Delivers audio preview frames from a device with time, frame address and length, but no
    ''' session or record number, because a preview is tied to the device itself.
    ''' </summary>
    Public Delegate Function PF_AUDIO_PREVIEW_CALLBACK(pDevice As UInt32,
                                                       dSampleTime As Double,
                                                       pFrameBuffer As UInt32,
                                                       nFrameBufferLen As UInt32,
                                                       pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Delivers encoded audio for one recording slot of a device, where iRecNum tells apart several
    ''' recordings that run on the same device at once.
    ''' </summary>
    Public Delegate Function PF_AUDIO_RECORD_CALLBACK(pDevice As UInt32,
                                                      iRecNum As UInt32,
                                                      dSampleTime As Double,
                                                      pStreamBuffer As UInt32,
                                                      nStreamBufferLen As UInt32,
                                                      pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Delivers encoded audio for a shared recording, identified only by iRecNum, because a shared
    ''' recording has no device handle.
    ''' </summary>
    Public Delegate Function PF_AUDIO_SHARE_RECORD_CALLBACK(iRecNum As UInt32,
                                                            dSampleTime As Double,
                                                            pStreamBuffer As UInt32,
                                                            nStreamBufferLen As UInt32,
                                                            pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' The timer form of the shared recording audio callback, carrying dSampleTime and dDelayTime
    ''' but no buffer. It matches PF_MEDIA_TIMER_CALLBACK, except that it takes a record number
    ''' where that one takes a timer handle.
    ''' </summary>
    Public Delegate Function PF_AUDIO_SHARE_RECORD_MEDIA_TIMER_CALLBACK(iRecNum As UInt32,
                                                                        dSampleTime As Double,
                                                                        dDelayTime As Double,
                                                                        pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Reports the negotiated formats when a client session connects: video size, whether it is
    ''' interleaved, frame rate, audio channels, bits per sample and sample frequency.
    ''' bVideoIsInterleaved is a UInt32 rather than a Boolean, so test it against zero. The frame
    ''' rate is a Double, so 29.97 can be represented.
    ''' </summary>
    Public Delegate Function PF_BROADCAST_CLIENT_CONNECTED_CALLBACK(pClient As UInt32,
                                                                    iSessionNum As UInt32,
                                                                    nVideoWidth As UInt32,
                                                                    nVideoHeight As UInt32,
                                                                    bVideoIsInterleaved As UInt32,
                                                                    dVideoFrameRate As Double,
                                                                    nAudioChannels As UInt32,
                                                                    nAudioBitsPerSample As UInt32,
                                                                    nAudioSampleFrequency As UInt32,
                                                                    pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Reports a client session failure as two separate numbers, nErrorStatus and nErrorCode. Both
    ''' are raw UInt32 values with no enumeration shown for them here.
    ''' </summary>
    Public Delegate Function PF_BROADCAST_CLIENT_FAIL_CALLBACK(pClient As UInt32,
                                                               iSessionNum As UInt32,
                                                               nErrorStatus As UInt32,
                                                               nErrorCode As UInt32,
                                                               pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Reports each stream of a client's media one by one. nTotalStreams gives the count and
    ''' iStreamNum picks the current stream, so a handler can collect every entry and treat the list
    ''' as complete once all nTotalStreams have arrived. Stream and program identifiers come before
    ''' the video and audio fields.
    ''' </summary>
    Public Delegate Function PF_BROADCAST_CLIENT_MEDIAINFO_CALLBACK(pClient As UInt32,
                                                                    nTotalStreams As UInt32,
                                                                    iStreamNum As UInt32,
                                                                    nStream_PID As UInt32,
                                                                    nProgram_PID As UInt32,
                                                                    nVideoWidth As UInt32,
                                                                    nVideoHeight As UInt32,
                                                                    bVideoIsInterleaved As UInt32,
                                                                    dVideoFrameRate As Double,
                                                                    nAudioChannels As UInt32,
                                                                    nAudioBitsPerSample As UInt32,
                                                                    nAudioSampleFrequency As UInt32,
                                                                    pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Reports that a client session's recording finished, passing the file path as a String.
    ''' Strings use the runtime's default marshaling because no marshaling attribute is applied.
    ''' </summary>
    Public Delegate Function PF_BROADCAST_CLIENT_RECORD_DONE_CALLBACK(pClient As UInt32,
                                                                      iSessionNum As UInt32,
                                                                      pszFilePathName As String,
                                                                      pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Reports that a client session recording failed. It passes the target path along with
    ''' nErrorStatus and has no separate error code, unlike the client fail callback.
    ''' </summary>
    Public Delegate Function PF_BROADCAST_CLIENT_RECORD_FAIL_CALLBACK(pClient As UInt32,
                                                                      iSessionNum As UInt32,
                                                                      pszFilePathName As String,
                                                                      nErrorStatus As UInt32,
                                                                      pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Reports that a client session snapshot was written, passing the path of the resulting file.
    ''' </summary>
    Public Delegate Function PF_BROADCAST_CLIENT_SNAPSHOT_DONE_CALLBACK(pClient As UInt32,
                                                                        iSessionNum As UInt32,
                                                                        pszFilePathName As String,
                                                                        pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Delivers a client snapshot as an in-memory buffer together with its intended file path. The
    ''' bytes have to be copied out during the call, because the address comes as a plain integer.
    ''' </summary>
    Public Delegate Function PF_BROADCAST_CLIENT_SNAPSHOT_STREAM_CALLBACK(pClient As UInt32,
                                                                          iSessionNum As UInt32,
                                                                          pszFilePathName As String,
                                                                          pStreamBuffer As UInt32,
                                                                          nStreamBufferLen As UInt32,
                                                                          pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Lets a server session answer a property query. pszProperty arrives as a String, but pszValue
    ''' is a UInt32 address rather than a String, so any reply goes through that address and not
    ''' through a returned string.
    ''' </summary>
    Public Delegate Function PF_BROADCAST_SERVER_GET_CUSTOM_PROPERTY_CALLBACK(pServer As UInt32,
                                                                              iSessionNum As UInt32,
                                                                              pszProperty As String,
                                                                              pszValue As UInt32,
                                                                              pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Hands a server session a property name and a new value, both marshaled as String. It pairs
    ''' with the get callback above, which passes the value as an address instead.
    ''' </summary>
    Public Delegate Function PF_BROADCAST_SERVER_SET_CUSTOM_PROPERTY_CALLBACK(pServer As UInt32,
                                                                              iSessionNum As UInt32,
                                                                              pszProperty As String,
                                                                              pszValue As String,
                                                                              pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Reports that a server session snapshot file was written. Apart from naming pServer instead
    ''' of pClient, it matches the client snapshot-done callback.
    ''' </summary>
    Public Delegate Function PF_BROADCAST_SERVER_SNAPSHOT_DONE_CALLBACK(pServer As UInt32,
                                                                        iSessionNum As UInt32,
                                                                        pszFilePathName As String,
                                                                        pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Delivers a server session snapshot as a buffer address and length alongside its file path,
    ''' matching the client snapshot stream form.
    ''' </summary>
    Public Delegate Function PF_BROADCAST_SERVER_SNAPSHOT_STREAM_CALLBACK(pServer As UInt32,
                                                                          iSessionNum As UInt32,
                                                                          pszFilePathName As String,
                                                                          pStreamBuffer As UInt32,
                                                                          nStreamBufferLen As UInt32,
                                                                          pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Reports a communication client's connection with counts of video sources, audio sources,
    ''' encoders and profiles, followed by seven descriptive strings. The counts come first and the
    ''' strings follow, so positional binding must keep that order.
    ''' </summary>
    Public Delegate Function PF_COMMUNICATION_CLIENT_CONNECTED_CALLBACK(pClient As UInt32,
                                                                        nTotalVideoSources As UInt32,
                                                                        nTotalAudioSources As UInt32,
                                                                        nTotalVideoEncoders As UInt32,
                                                                        nTotalAudioEncoders As UInt32,
                                                                        nTotalProfiles As UInt32,
                                                                        pszName As String,
                                                                        pszLocation As String,
                                                                        pszManufacturer As String,
                                                                        pszModel As String,
                                                                        pszHardwareVersion As String,
                                                                        pszFirmwareVersion As String,
                                                                        pszDeviceID As String,
                                                                        pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Reports the end of a scan with nTotalServers, the number of servers found. A value of zero
    ''' means the scan completed and found nothing.
    ''' </summary>
    Public Delegate Function PF_COMMUNICATION_EMULATOR_SCAN_DONE_CALLBACK(pEmulator As UInt32,
                                                                          nTotalServers As UInt32,
                                                                          pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' A communication server's property query without a session number. As with the broadcast
    ''' version, pszValue is a UInt32 address rather than a String.
    ''' </summary>
    Public Delegate Function PF_COMMUNICATION_SERVER_GET_CUSTOM_PROPERTY_CALLBACK(pServer As UInt32,
                                                                                  pszProperty As String,
                                                                                  pszValue As UInt32,
                                                                                  pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Passes one profile's audio encoder settings, chosen by iProNum. nEncoderFormat is a raw
    ''' UInt32 that can be compared with AudioEncoderFormatEnum values after conversion.
    ''' </summary>
    Public Delegate Function PF_COMMUNICATION_SERVER_PROFILE_AUDIO_SETUP_CALLBACK(pServer As UInt32,
                                                                                  iProNum As UInt32,
                                                                                  nEncoderFormat As UInt32,
                                                                                  nChannels As UInt32,
                                                                                  nBitsPerSample As UInt32,
                                                                                  nSampleFrequency As UInt32,
                                                                                  nBitRate As UInt32,
                                                                                  pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Passes one profile's video encoder settings in a fixed order: format, width, height, frame
    ''' rate, record mode, quality, bit rate and GOP. nFrameRate is an integer here, unlike the
    ''' Double frame rates used elsewhere.
    ''' </summary>
    Public Delegate Function PF_COMMUNICATION_SERVER_PROFILE_VIDEO_SETUP_CALLBACK(pServer As UInt32,
                                                                                  iProNum As UInt32,
                                                                                  nEncoderFormat As UInt32,
                                                                                  nWidth As UInt32,
                                                                                  nHeight As UInt32,
                                                                                  nFrameRate As UInt32,
                                                                                  nRecordMode As UInt32,
                                                                                  nQuality As UInt32,
                                                                                  nBitRate As UInt32,
                                                                                  nGOP As UInt32,
                                                                                  pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Hands a communication server a property name and value, both as String. It mirrors the get
    ''' callback, where the value is an address instead.
    ''' </summary>
    Public Delegate Function PF_COMMUNICATION_SERVER_SET_CUSTOM_PROPERTY_CALLBACK(pServer As UInt32,
                                                                                  pszProperty As String,
                                                                                  pszValue As String,
                                                                                  pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Reports DICOM download progress as a Double percentage, with no buffer and no byte counts.
    ''' </summary>
    Public Delegate Function PF_DICOM_DOWNLOAD_OPERATION_CALLBACK(pStation As UInt32,
                                                                  dPercentageCompleted As Double,
                                                                  pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Reports DICOM upload progress. Its shape is the same as the download callback, so a single
    ''' handler method can be bound to both delegate types.
    ''' </summary>
    Public Delegate Function PF_DICOM_UPLOAD_OPERATION_CALLBACK(pStation As UInt32,
                                                                dPercentageCompleted As Double,
                                                                pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Reports that a snapshot taken from a file object was written, passing the resulting path.
    ''' </summary>
    Public Delegate Function PF_FILE_SNAPSHOT_DONE_CALLBACK(pFile As UInt32,
                                                            pszFilePathName As String,
                                                            pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Delivers a file snapshot as a buffer address and length next to its path. The address is an
    ''' integer, so the data must be copied before the handler returns.
    ''' </summary>
    Public Delegate Function PF_FILE_SNAPSHOT_STREAM_CALLBACK(pFile As UInt32,
                                                              pszFilePathName As String,
                                                              pStreamBuffer As UInt32,
                                                              nStreamBufferLen As UInt32,
                                                              pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Reports transcoding progress through dPercentageCompleted. A handler shows it directly; it
    ''' does not compute progress from byte counts.
    ''' </summary>
    Public Delegate Function PF_FILE_TRANSCODER_CALLBACK(pFileTranscoder As UInt32,
                                                         dPercentageCompleted As Double,
                                                         pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Reports a new signal format on a device, naming the video and audio inputs as UInt32 values
    ''' that can be compared with InputVideoSourceEnum and InputAudioSourceEnum. It gives a single
    ''' frame rate, so native and capture rates are not told apart.
    ''' </summary>
    Public Delegate Function PF_FORMAT_CHANGED_CALLBACK(pDevice As UInt32,
                                                        nVideoInput As UInt32,
                                                        nAudioInput As UInt32,
                                                        nVideoWidth As UInt32,
                                                        nVideoHeight As UInt32,
                                                        bVideoIsInterleaved As UInt32,
                                                        dVideoFrameRate As Double,
                                                        nAudioChannels As UInt32,
                                                        nAudioBitsPerSample As UInt32,
                                                        nAudioSampleFrequency As UInt32,
                                                        pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Extends the format-changed callback by splitting the frame rate into dVideoNativeFrameRate
    ''' and dVideoGrabFrameRate. Because of this, a handler can spot when capture runs at a rate
    ''' different from the source.
    ''' </summary>
    Public Delegate Function PF_FORMAT_CHANGED_CALLBACK_EX(pDevice As UInt32,
                                                           nVideoInput As UInt32,
                                                           nAudioInput As UInt32,
                                                           nVideoWidth As UInt32,
                                                           nVideoHeight As UInt32,
                                                           bVideoIsInterleaved As UInt32,
                                                           dVideoNativeFrameRate As Double,
                                                           dVideoGrabFrameRate As Double,
                                                           nAudioChannels As UInt32,
                                                           nAudioBitsPerSample As UInt32,
                                                           nAudioSampleFrequency As UInt32,
                                                           pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Delivers muxed media stream data for a client session. It has no key-frame flag, unlike the
    ''' video client callback.
    ''' </summary>
    Public Delegate Function PF_MEDIA_BROADCAST_CLIENT_CALLBACK(pClient As UInt32,
                                                                iSessionNum As UInt32,
                                                                dSampleTime As Double,
                                                                pStreamBuffer As UInt32,
                                                                nStreamBufferLen As UInt32,
                                                                pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Delivers combined media stream bytes for one recording slot of a device, selected by
    ''' iRecNum.
    ''' </summary>
    Public Delegate Function PF_MEDIA_RECORD_CALLBACK(pDevice As UInt32,
                                                      iRecNum As UInt32,
                                                      dSampleTime As Double,
                                                      pStreamBuffer As UInt32,
                                                      nStreamBufferLen As UInt32,
                                                      pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Delivers media stream bytes for a shared recording, keyed by iRecNum. It has the same
    ''' parameters as the shared audio recording callback.
    ''' </summary>
    Public Delegate Function PF_MEDIA_SHARE_RECORD_CALLBACK(iRecNum As UInt32,
                                                            dSampleTime As Double,
                                                            pStreamBuffer As UInt32,
                                                            nStreamBufferLen As UInt32,
                                                            pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' A generic timer tick that carries dSampleTime and dDelayTime. The same pair appears in the
    ''' server and shared recording timer callbacks, which replace pTimer with their own
    ''' identifiers.
    ''' </summary>
    Public Delegate Function PF_MEDIA_TIMER_CALLBACK(pTimer As UInt32,
                                                     dSampleTime As Double,
                                                     dDelayTime As Double,
                                                     pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Reports that no signal is detected on the given video and audio inputs. It carries only
    ''' handle, inputs and user value, with no format fields.
    ''' </summary>
    Public Delegate Function PF_NO_SIGNAL_DETECTED_CALLBACK(pDevice As UInt32,
                                                            nVideoInput As UInt32,
                                                            nAudioInput As UInt32,
                                                            pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Reports that a device recording slot finished writing to pszFilePathName. iRecNum identifies
    ''' which of the device's recordings completed.
    ''' </summary>
    Public Delegate Function PF_RECORD_DONE_CALLBACK(pDevice As UInt32,
                                                      iRecNum As UInt32,
                                                      pszFilePathName As String,
                                                      pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Reports a failed device recording with its path and nErrorStatus. It matches the client
    ''' record-fail callback, except that it identifies the recording by a record number instead of
    ''' a session number.
    ''' </summary>
    Public Delegate Function PF_RECORD_FAIL_CALLBACK(pDevice As UInt32,
                                                     iRecNum As UInt32,
                                                     pszFilePathName As String,
                                                     nErrorStatus As UInt32,
                                                     pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Delivers bytes received on a serial port, with iPortNum selecting the port and the data
    ''' passed as an address and length. The bytes have to be copied within the call.
    ''' </summary>
    Public Delegate Function PF_SERIAL_PORT_RECEIVED_DATA_CALLBACK(pPort As UInt32,
                                                                   iPortNum As UInt32,
                                                                   pDataBuffer As UInt32,
                                                                   nDataBufferLen As UInt32,
                                                                   pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Reports that a shared recording finished, with the file path and no device handle.
    ''' </summary>
    Public Delegate Function PF_SHARE_RECORD_DONE_CALLBACK(iRecNum As UInt32,
                                                           pszFilePathName As String,
                                                           pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Reports a failed shared recording with its path and nErrorStatus, following the same order
    ''' as the device form without the device handle.
    ''' </summary>
    Public Delegate Function PF_SHARE_RECORD_FAIL_CALLBACK(iRecNum As UInt32,
                                                           pszFilePathName As String,
                                                           nErrorStatus As UInt32,
                                                           pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Reports a snapshot file written from a shared recording, identified by iRecNum.
    ''' </summary>
    Public Delegate Function PF_SHARE_RECORD_SNAPSHOT_DONE_CALLBACK(iRecNum As UInt32,
                                                                    pszFilePathName As String,
                                                                    pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Delivers a shared recording snapshot as a buffer address and length along with its path.
    ''' </summary>
    Public Delegate Function PF_SHARE_RECORD_SNAPSHOT_STREAM_CALLBACK(iRecNum As UInt32,
                                                                      pszFilePathName As String,
                                                                      pStreamBuffer As UInt32,
                                                                      nStreamBufferLen As UInt32,
                                                                      pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Reports that the signal on the named video and audio inputs was removed. It has the same
    ''' parameters as the no-signal callback, so one handler method can serve both.
    ''' </summary>
    Public Delegate Function PF_SIGNAL_REMOVED_CALLBACK(pDevice As UInt32,
                                                        nVideoInput As UInt32,
                                                        nAudioInput As UInt32,
                                                        pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Reports that a device snapshot file was written to pszFilePathName.
    ''' </summary>
    Public Delegate Function PF_SNAPSHOT_DONE_CALLBACK(pDevice As UInt32,
                                                       pszFilePathName As String,
                                                       pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Delivers a device snapshot as a buffer address and length next to the file path.
    ''' </summary>
    Public Delegate Function PF_SNAPSHOT_STREAM_CALLBACK(pDevice As UInt32,
                                                         pszFilePathName As String,
                                                         pStreamBuffer As UInt32,
                                                         nStreamBufferLen As UInt32,
                                                         pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Delivers encoded video for a client session, including bIsKeyFrame, a UInt32 that should be
    ''' tested against zero. A consumer that starts mid-stream would usually wait for a nonzero
    ''' value before decoding.
    ''' </summary>
    Public Delegate Function PF_VIDEO_BROADCAST_CLIENT_CALLBACK(pClient As UInt32,
                                                                iSessionNum As UInt32,
                                                                dSampleTime As Double,
                                                                pStreamBuffer As UInt32,
                                                                nStreamBufferLen As UInt32,
                                                                bIsKeyFrame As UInt32,
                                                                pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Delivers encoded video per server session. It has the same parameters as the client form,
    ''' including the key-frame indicator.
    ''' </summary>
    Public Delegate Function PF_VIDEO_BROADCAST_SERVER_CALLBACK(pServer As UInt32,
                                                                iSessionNum As UInt32,
                                                                dSampleTime As Double,
                                                                pStreamBuffer As UInt32,
                                                                nStreamBufferLen As UInt32,
                                                                bIsKeyFrame As UInt32,
                                                                pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' The video timer counterpart of the server audio timer callback, carrying time and delay with
    ''' no buffer. It is used alongside the VIDEO_USE_MEDIA_TIMER bit (1024).
    ''' </summary>
    Public Delegate Function PF_VIDEO_BROADCAST_SERVER_MEDIA_TIMER_CALLBACK(pServer As UInt32,
                                                                            iSessionNum As UInt32,
                                                                            dSampleTime As Double,
                                                                            dDelayTime As Double,
                                                                            pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Delivers decoded frames for a client session, with iChNum choosing the channel. A handler
    ''' has to pair the frames by channel number under the same dSampleTime.
    ''' </summary>
    Public Delegate Function PF_VIDEO_DECODER_3D_BROADCAST_CLIENT_CALLBACK(pDevice As UInt32,
                                                                           iSessionNum As UInt32,
                                                                           iChNum As UInt32,
                                                                           dSampleTime As Double,
                                                                           pFrameBuffer As UInt32,
                                                                           nFrameBufferLen As UInt32,
                                                                           pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Delivers decoded frames from a file, split by iChNum. It has the 3D client callback's
    ''' parameters without the session number.
    ''' </summary>
    Public Delegate Function PF_VIDEO_DECODER_3D_FILE_CALLBACK(pDevice As UInt32,
                                                               iChNum As UInt32,
                                                               dSampleTime As Double,
                                                               pFrameBuffer As UInt32,
                                                               nFrameBufferLen As UInt32,
                                                               pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Delivers decoded video frames for a client session. Its parameters match the audio decoder
    ''' client callback one for one.
    ''' </summary>
    Public Delegate Function PF_VIDEO_DECODER_BROADCAST_CLIENT_CALLBACK(pDevice As UInt32,
                                                                        iSessionNum As UInt32,
                                                                        dSampleTime As Double,
                                                                        pFrameBuffer As UInt32,
                                                                        nFrameBufferLen As UInt32,
                                                                        pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Delivers decoded video frames per server session, with the frame address and byte length.
    ''' </summary>
    Public Delegate Function PF_VIDEO_DECODER_BROADCAST_SERVER_CALLBACK(pServer As UInt32,
                                                                        iSessionNum As UInt32,
                                                                        dSampleTime As Double,
                                                                        pFrameBuffer As UInt32,
                                                                        nFrameBufferLen As UInt32,
                                                                        pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Delivers decoded video frames from a file with time, address and length only.
    ''' </summary>
    Public Delegate Function PF_VIDEO_DECODER_FILE_CALLBACK(pDevice As UInt32,
                                                            dSampleTime As Double,
                                                            pFrameBuffer As UInt32,
                                                            nFrameBufferLen As UInt32,
                                                            pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Adds iFrameNum before dSampleTime, so frames from a file can be indexed by number as well as
    ''' by time.
    ''' </summary>
    Public Delegate Function PF_VIDEO_DECODER_FILE_CALLBACK_EX(pDevice As UInt32,
                                                               iFrameNum As UInt32,
                                                               dSampleTime As Double,
                                                               pFrameBuffer As UInt32,
                                                               nFrameBufferLen As UInt32,
                                                               pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Delivers decoded video per track of a shared recording, keyed by iRecNum and iTrackNum.
    ''' </summary>
    Public Delegate Function PF_VIDEO_DECODER_MX_SHARE_RECORD_CALLBACK(iRecNum As UInt32,
                                                                       iTrackNum As UInt32,
                                                                       dSampleTime As Double,
                                                                       pFrameBuffer As UInt32,
                                                                       nFrameBufferLen As UInt32,
                                                                       pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Delivers decoded video for a single-track shared recording, keyed by iRecNum.
    ''' </summary>
    Public Delegate Function PF_VIDEO_DECODER_SHARE_RECORD_CALLBACK(iRecNum As UInt32,
                                                                    dSampleTime As Double,
                                                                    pFrameBuffer As UInt32,
                                                                    nFrameBufferLen As UInt32,
                                                                    pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Delivers display-stage video frames per server session. It matches the server audio display
    ''' callback.
    ''' </summary>
    Public Delegate Function PF_VIDEO_DISPLAY_BROADCAST_SERVER_CALLBACK(pServer As UInt32,
                                                                        iSessionNum As UInt32,
                                                                        dSampleTime As Double,
                                                                        pFrameBuffer As UInt32,
                                                                        nFrameBufferLen As UInt32,
                                                                        pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Delivers display-stage video frames for a shared recording, keyed by iRecNum.
    ''' </summary>
    Public Delegate Function PF_VIDEO_DISPLAY_SHARE_RECORD_CALLBACK(iRecNum As UInt32,
                                                                    dSampleTime As Double,
                                                                    pFrameBuffer As UInt32,
                                                                    nFrameBufferLen As UInt32,
                                                                    pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Delivers hardware-encoded video for a device recording slot, with bIsKeyFrame marking frames
    ''' that can be decoded on their own. Its shape is the same as PF_VIDEO_RECORD_CALLBACK.
    ''' </summary>
    Public Delegate Function PF_VIDEO_HARDWARE_ENCODER_CALLBACK(pDevice As UInt32,
                                                                iRecNum As UInt32,
                                                                dSampleTime As Double,
                                                                pStreamBuffer As UInt32,
                                                                nStreamBufferLen As UInt32,
                                                                bIsKeyFrame As UInt32,
                                                                pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Delivers a metadata buffer that comes with a client session's video. It matches the audio
    ''' metadata callback.
    ''' </summary>
    Public Delegate Function PF_VIDEO_METADATA_BROADCAST_CLIENT_CALLBACK(pDevice As UInt32,
                                                                         iSessionNum As UInt32,
                                                                         dSampleTime As Double,
                                                                         pMetadataBuffer As UInt32,
                                                                         nMetadataBufferLen As UInt32,
                                                                         pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Delivers encoded video per track of a shared recording, with a key-frame indicator placed
    ''' after the buffer length.
    ''' </summary>
    Public Delegate Function PF_VIDEO_MX_SHARE_RECORD_CALLBACK(iRecNum As UInt32,
                                                               iTrackNum As UInt32,
                                                               dSampleTime As Double,
                                                               pStreamBuffer As UInt32,
                                                               nStreamBufferLen As UInt32,
                                                               bIsKeyFrame As UInt32,
                                                               pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Delivers uncompressed preview frames from a device. It has no key-frame flag, since every
    ''' frame is complete.
    ''' </summary>
    Public Delegate Function PF_VIDEO_PREVIEW_CALLBACK(pDevice As UInt32,
                                                       dSampleTime As Double,
                                                       pFrameBuffer As UInt32,
                                                       nFrameBufferLen As UInt32,
                                                       pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Delivers encoded video for a device recording slot. bIsKeyFrame comes after the length and
    ''' before pUserData, so the parameter order must be kept when binding by position.
    ''' </summary>
    Public Delegate Function PF_VIDEO_RECORD_CALLBACK(pDevice As UInt32,
                                                      iRecNum As UInt32,
                                                      dSampleTime As Double,
                                                      pStreamBuffer As UInt32,
                                                      nStreamBufferLen As UInt32,
                                                      bIsKeyFrame As UInt32,
                                                      pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Delivers encoded video for a shared recording with the key-frame indicator, keyed only by
    ''' iRecNum.
    ''' </summary>
    Public Delegate Function PF_VIDEO_SHARE_RECORD_CALLBACK(iRecNum As UInt32,
                                                            dSampleTime As Double,
                                                            pStreamBuffer As UInt32,
                                                            nStreamBufferLen As UInt32,
                                                            bIsKeyFrame As UInt32,
                                                            pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' The video timer for a shared recording, carrying time and delay with no buffer. It matches
    ''' the audio version exactly.
    ''' </summary>
    Public Delegate Function PF_VIDEO_SHARE_RECORD_MEDIA_TIMER_CALLBACK(iRecNum As UInt32,
                                                                        dSampleTime As Double,
                                                                        dDelayTime As Double,
                                                                        pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Delivers vertical ancillary data from a device as a buffer address and length with a sample
    ''' time.
    ''' </summary>
    Public Delegate Function PF_VIDEO_VERTICAL_ANCILLARY_DATA_CALLBACK(pDevice As UInt32,
                                                                       dSampleTime As Double,
                                                                       pFrameBuffer As UInt32,
                                                                       nFrameBufferLen As UInt32,
                                                                       pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Reports that a virtual camera snapshot file was written to the given path.
    ''' </summary>
    Public Delegate Function PF_VIRTUAL_CAMERA_SNAPSHOT_DONE_CALLBACK(pCamera As UInt32,
                                                                      pszFilePathName As String,
                                                                      pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Delivers a virtual camera snapshot as a buffer address and length together with its path.
    ''' </summary>
    Public Delegate Function PF_VIRTUAL_CAMERA_SNAPSHOT_STREAM_CALLBACK(pCamera As UInt32,
                                                                        pszFilePathName As String,
                                                                        pStreamBuffer As UInt32,
                                                                        nStreamBufferLen As UInt32,
                                                                        pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Reports a peer logging into a chat room, with nPeerID and the peer's user name as a String.
    ''' Later WebRTC callbacks refer to the same peer by nPeerID.
    ''' </summary>
    Public Delegate Function PF_WEBRTC_CHATROOM_LOGIN_CALLBACK(pChatter As UInt32,
                                                               nPeerID As UInt32,
                                                               pszPeerUserName As String,
                                                               pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Reports a peer leaving, giving only nPeerID. Any state stored under that ID from the login
    ''' callback can be dropped here.
    ''' </summary>
    Public Delegate Function PF_WEBRTC_CHATROOM_LOGOUT_CALLBACK(pChatter As UInt32,
                                                                nPeerID As UInt32,
                                                                pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Reports the expected bit rate and frame rate for a session as UInt32 values. The frame rate
    ''' is an integer here, unlike the Double rates used by the capture callbacks.
    ''' </summary>
    Public Delegate Function PF_WEBRTC_NETWORK_QOS_STATUS_CALLBACK(pChatter As UInt32,
                                                                   iSessionNum As UInt32,
                                                                   nExpectedBitRate As UInt32,
                                                                   nExpectedFrameRate As UInt32,
                                                                   pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Reports a peer connection with nConnectionStatus as a raw UInt32; no enumeration for its
    ''' values is shown here.
    ''' </summary>
    Public Delegate Function PF_WEBRTC_PEER_CONNECTED_CALLBACK(pChatter As UInt32,
                                                               nPeerID As UInt32,
                                                               nConnectionStatus As UInt32,
                                                               pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Reports that a peer disconnected, identified only by nPeerID.
    ''' </summary>
    Public Delegate Function PF_WEBRTC_PEER_DISCONNECTED_CALLBACK(pChatter As UInt32,
                                                                  nPeerID As UInt32,
                                                                  pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Passes a peer's session description as two strings, pszType and pszSDP, both marshaled with
    ''' the default String conversion.
    ''' </summary>
    Public Delegate Function PF_WEBRTC_PRIVATE_SDP_PROPERTY_CALLBACK(pChatter As UInt32,
                                                                     nPeerID As UInt32,
                                                                     pszType As String,
                                                                     pszSDP As String,
                                                                     pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Delivers received data as a String along with nDataSize. The size comes as a separate value,
    ''' so a handler can check it against the string length.
    ''' </summary>
    Public Delegate Function PF_WEBRTC_RECEIVED_DATA_DONE_CALLBACK(pChatter As UInt32,
                                                                   nPeerID As UInt32,
                                                                   pszData As String,
                                                                   nDataSize As UInt32,
                                                                   pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Reports that a file from a peer has been received and saved at pszFileNamePath.
    ''' </summary>
    Public Delegate Function PF_WEBRTC_RECEIVED_FILE_DONE_CALLBACK(pChatter As UInt32,
                                                                   nPeerID As UInt32,
                                                                   pszFileNamePath As String,
                                                                   pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Reports file receive progress as nRecvSize out of nTotalSize. For example, 256 of 1024 is 25
    ''' percent; compute it in Double so that integer division does not truncate it to zero.
    ''' </summary>
    Public Delegate Function PF_WEBRTC_RECEIVED_FILE_STATUS_CALLBACK(pChatter As UInt32,
                                                                     nPeerID As UInt32,
                                                                     nRecvSize As UInt32,
                                                                     nTotalSize As UInt32,
                                                                     pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Reports that sending data to a peer completed, with nSendStatus as a raw UInt32.
    ''' </summary>
    Public Delegate Function PF_WEBRTC_SEND_DATA_DONE_CALLBACK(pChatter As UInt32,
                                                               nPeerID As UInt32,
                                                               nSendStatus As UInt32,
                                                               pUserData As UInt32) As ReturnOfCallbackEnum

    ''' <summary>
    ''' Reports that sending a file completed, with nSendStatus. It has the same shape as the
    ''' send-data callback, so one handler method can serve both.
    ''' </summary>
    Public Delegate Function PF_WEBRTC_SEND_FILE_DONE_CALLBACK(pChatter As UInt32,
                                                               nPeerID As UInt32,
                                                               nSendStatus As UInt32,
                                                               pUserData As UInt32) As ReturnOfCallbackEnum


    ''' <summary>
    ''' Several names share a value: COMPONENTS and YCBCR are both 4, and DVI_A, RGB and VGA are all
    ''' 5, so ToString on 5 can return any of those three names. DISPLAY_PORT (8) is declared before
    ''' AUTO (7), but Enum.GetValues sorts by value and lists AUTO first.
    ''' </summary>
    Public Enum InputVideoSourceEnum As UInteger
        '
        'Video Source : Composite
        '
        QCAP_INPUT_TYPE_COMPOSITE = 0
        '
        'Video Source : SVideo
        '
        QCAP_INPUT_TYPE_SVIDEO = 1
        '
        'Video Source : HDMI
        '
        QCAP_INPUT_TYPE_HDMI = 2
        '
        'Video Source : DVI_D
        '
        QCAP_INPUT_TYPE_DVI_D = 3
        '
        'Video Source : Components
        '
        QCAP_INPUT_TYPE_COMPONENTS = 4
        ' Alias name QCAP_INPUT_TYPE_YCBCR.
        QCAP_INPUT_TYPE_YCBCR = 4
        '
        'Video Source : DVI_A
        '
        QCAP_INPUT_TYPE_DVI_A = 5
        ' Alias name QCAP_INPUT_TYPE_RGB.
        QCAP_INPUT_TYPE_RGB = 5
        ' Alias name QCAP_INPUT_TYPE_VGA.
        QCAP_INPUT_TYPE_VGA = 5
        '
        'Video Source : SDI
        '
        QCAP_INPUT_TYPE_SDI = 6
        '
        'Video Source : Display Port
        '
        QCAP_INPUT_TYPE_DISPLAY_PORT = 8
        '
        'Video Source : Auto
        '
        QCAP_INPUT_TYPE_AUTO = 7
    End Enum

    ''' <summary>
    ''' Sequential values 0 to 3 that choose one audio source. They are not bits, so Or-ing two
    ''' members yields a different source or an unnamed value.
    ''' </summary>
    Public Enum InputAudioSourceEnum As UInteger
        '
        'Audio Source : Embedded Audio
        '
        QCAP_INPUT_TYPE_EMBEDDED_AUDIO = 0
        '
        'Audio Source : Line-in
        '
        QCAP_INPUT_TYPE_LINE_IN = 1
        '
        'Audio Source : Soundcard Microphone
        '
        QCAP_INPUT_TYPE_SOUNDCARD_MICROPHONE = 2
        '
        'Audio Source : Soundcard Line-in
        '
        QCAP_INPUT_TYPE_SOUNDCARD_LINE_IN = 3
    End Enum

    ''' <summary>
    ''' Value 0 turns the blinds effect off, and 1 and 2 choose vertical or horizontal. These are
    ''' exclusive choices; 1 Or 2 is 3, which matches no member.
    ''' </summary>
    Public Enum AnimationClipBlindsType As UInteger
        '
        'Specifies no blinds animation effect.
        '
        QCAP_ANIMATION_CLIP_BLINDS_TYPE_NONE = 0
        '
        'Specifies a vertical blinds animation effect.
        '
        QCAP_ANIMATION_CLIP_BLINDS_TYPE_VERTICAL = 1
        '
        'Specifies a horizontal blinds animation effect.
        '
        QCAP_ANIMATION_CLIP_BLINDS_TYPE_HORIZONTAL = 2
    End Enum

    ''' <summary>
    ''' Each color space has a pair of names with the same value: the TYPE spelling and the TYEP
    ''' spelling. Both compare equal, and ToString returns one of the two. The first four members
    ''' use small values from 0 to 3, and the rest use large values given as listed. Because the
    ''' values are not contiguous, a range check cannot validate a number; use Enum.IsDefined
    ''' instead.
    ''' </summary>
    Public Enum ColorSpaceTypeEnum As UInteger
        '
        'ColorSpace : RGB24
        '
        QCAP_COLORSPACE_TYPE_RGB24 = 0
        ' Alias name QCAP_COLORSPACE_TYEP_RGB24.
        QCAP_COLORSPACE_TYEP_RGB24 = 0
        '
        'ColorSpace : BGR24
        '
        QCAP_COLORSPACE_TYPE_BGR24 = 1
        ' Alias name QCAP_COLORSPACE_TYEP_BGR24.
        QCAP_COLORSPACE_TYEP_BGR24 = 1
        '
        'ColorSpace : ARGB32
        '
        QCAP_COLORSPACE_TYPE_ARGB32 = 2
        ' Alias name QCAP_COLORSPACE_TYEP_ARGB32.
        QCAP_COLORSPACE_TYEP_ARGB32 = 2
        '
        'ColorSpace : ABGR32
        '
        QCAP_COLORSPACE_TYPE_ABGR32 = 3
        ' Alias name QCAP_COLORSPACE_TYEP_ABGR32.
        QCAP_COLORSPACE_TYEP_ABGR32 = 3
        '
        'ColorSpace : YUY2
        '
        QCAP_COLORSPACE_TYPE_YUY2 = 844715353
        ' Alias name QCAP_COLORSPACE_TYEP_YUY2.
        QCAP_COLORSPACE_TYEP_YUY2 = 844715353
        '
        'ColorSpace : UYVY
        '
        QCAP_COLORSPACE_TYPE_UYVY = 1498831189
        ' Alias name QCAP_COLORSPACE_TYEP_UYVY.
        QCAP_COLORSPACE_TYEP_UYVY = 1498831189
        '
        'ColorSpace : YV12
        '
        QCAP_COLORSPACE_TYPE_YV12 = 842094169
        ' Alias name QCAP_COLORSPACE_TYEP_YV12.
        QCAP_COLORSPACE_TYEP_YV12 = 842094169
        '
        'ColorSpace : I420
        '
        QCAP_COLORSPACE_TYPE_I420 = 808596553
        ' Alias name QCAP_COLORSPACE_TYEP_I420.
        QCAP_COLORSPACE_TYEP_I420 = 808596553
        '
        'ColorSpace : GREY
        '
        QCAP_COLORSPACE_TYPE_Y800 = 808466521
        ' Alias name QCAP_COLORSPACE_TYEP_Y800.
        QCAP_COLORSPACE_TYEP_Y800 = 808466521
        '
        'ColorSpace : MJPG
        '
        QCAP_COLORSPACE_TYPE_MJPG = 1196444237
        ' Alias name QCAP_COLORSPACE_TYEP_MJPG
        QCAP_COLORSPACE_TYEP_MJPG = 1196444237
        '
        'ColorSpace : H264
        '
        QCAP_COLORSPACE_TYPE_H264 = 875967048
        ' Alias name QCAP_COLORSPACE_TYEP_H264.
        QCAP_COLORSPACE_TYEP_H264 = 875967048
        '
        'ColorSpace : H265
        '
        QCAP_COLORSPACE_TYPE_H265 = 892744264
        ' Alias name QCAP_COLORSPACE_TYEP_H265.
        QCAP_COLORSPACE_TYEP_H265 = 892744264
        '
        'ColorSpace : MPG2
        '
        QCAP_COLORSPACE_TYPE_MPG2 = 843534413
        ' Alias name QCAP_COLORSPACE_TYEP_MPG2.
        QCAP_COLORSPACE_TYEP_MPG2 = 843534413
    End Enum
End Class
