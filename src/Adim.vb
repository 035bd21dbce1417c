Imports NAudio.Wave
''' <summary>
''' The program's shared state: model and version, feature flags, key tables, the radio's lists
''' and the Record page's buffers.
''' </summary>
Module Adim
    ''' <summary>
    ''' Handlers such as AF2A's exit at once while this is True, so filling controls from the data
    ''' blocks does not write back into them.
    ''' </summary>
    Public Forminit As Boolean          '窗体初始化中,控件事件不动作
    Public Runcode As Boolean
    Public P As Integer                 '公用位置
    Public Tnow9 As Integer             '基准时钟
    Public FormMsgBoxbutton1 As Integer
    Public AFXX, AFYY, RWXX, RWYY As Integer
    Public DGVHeight As Integer = 23

    '---------------机型-------------------
    Public Modelname As String = "R8"
    Public ModelnameDF As String = "R8"
    Public ModelnameList() As String = {"R2", "R7", "R8"}
    ''' <summary>
    ''' The default 2 is the position of "R8", the default Modelname, in ModelnameList; PageOpen
    ''' passes it to SET_AF2A.
    ''' </summary>
    Public ModelType As Integer = 2
    Public MCUname, MCUname1, MCUname2 As String
    Public MCUnameList(2) As String
    Public FreqBand As Integer
    Public F起始频率, F终止频率 As Integer
    Public PathNewLoad As String
    Public Superkey As String
    Public ProgTitle As String = "R8"
    Public ProgVer, Prog版本, ProgVerDF, ProgDate, ProgDateDF, ProgDateY, ProgDateM, ProgDateD As String
    Public ProgMM, Progdd As Byte
    Public MCUversion, MCUversionR, MCUversionDF, MCUDate, MCUDateDF, MCUDateR As String
    Public RRMU(255) As Byte

    '---------------功能-------------------
    Public WorkModelList As Boolean = True
    Public WorkENG As Boolean = True
    Public WorkModelItem As Boolean = True
    Public WorkGPS, WorkBT, WorkTK, Work扰频, Work压扩, WorkKeyEM, WorkKeyEMcheck As Boolean
    Public WorkAliasLength As Integer = 16
    Public BL单呼停用紧急报警系统, BLSNwrite As Boolean

    '---------------语言-------------------
    Public LangNone As String = "None"
    Public Lang当前信道 As String
    Public 呼叫类型(2) As String
    Public 功率表(1) As String
    Public 时隙表(1) As String

    '---------------按键-------------------
    ' Key function codes; the text of code K is LS(LangCode, 600 + K). &H40 is work alone,
    ' which the _0 tables leave out.
    Public BSK_R8() As Byte = {0, 1, 7, 10, 11, 12, 13, 14, 15, 22, 24, 25, 26, &H3E, &H3F, &H40, &H41, &H42, &H43, &H44, &H45, &H46, &H47, &H48, &H4C, &H51, &H52}
    Public BSK_R8_0() As Byte = {0, 1, 7, 10, 11, 12, 13, 14, 15, 22, 24, 25, 26, &H3E, &H3F, &H41, &H42, &H43, &H44, &H45, &H46, &H47, &H48, &H4C, &H51, &H52}
    Public BSK_D9() As Byte = {0, 1, 7, 10, 11, 12, 13, 14, 15, 22, 24, 25, 26, &H3E, &H3F, &H40, &H41, &H42, &H43, &H44, &H45, &H46, &H47}
    Public BSK_D9_0() As Byte = {0, 1, 7, 10, 11, 12, 13, 14, 15, 22, 24, 25, 26, &H3E, &H3F, &H41, &H42, &H43, &H44, &H45, &H46, &H47}
    Public BSK1S(), BSK1L(), BSK2S(), BSK2L() As Byte
    ''' <summary>
    ''' BTKS and BTKL refer to the BSK_R8 array itself, not copies, so an element written through
    ''' any of the three changes all of them.
    ''' </summary>
    Public BTKS() As Byte = BSK_R8
    Public BTKL() As Byte = BSK_R8
    Public DFK1S, DFK1L, DFK2S, DFK2L, DFTKS, DFTKL As Integer
    Public KeyNoneIndex As Integer
    ' Offsets of the side keys in WW02, inside the "02 KEY " range 104..139.
    Public JP2SK1S As Integer = 108
    Public JP2SK1L As Integer = 109
    Public JP2SK2S As Integer = 110
    Public JP2SK2L As Integer = 111

    '---------------信道-------------------
    Public CH(256, 71) As Byte
    Public CHname(256) As String
    Public CHAI(255), CHDI(255) As Integer
    Public LBcallTY As Integer
    Public DName() As Byte

    '---------------区域 E0 / 扫描 E1-------------------
    Public E0num As Integer
    ''' <summary>
    ''' E0z, E0Mn, E0Namebuf and the rows of E0M are indexed by zone number 1 to 16, while E0P is
    ''' zero-based with zone e0i in slot e0i-1; E0M's 16 columns cap a zone at 16 members, which
    ''' ROLDtoE0 checks.
    ''' </summary>
    Public E0P(15), E0z(16), E0Mn(16), E0M(16, 15) As Integer
    Public E0Namebuf(16) As String
    Public E1num As Integer
    ''' <summary>
    ''' Scan entries use the same layout for numbers 1 to 32; Scan's 91 columns hold an entry's 90
    ''' bytes, and RoldtoE1 refuses to load with fewer.
    ''' </summary>
    Public E1P(31), E1z(32), E1Mn(32), E1M(32, 15) As Integer
    Public E1Namebuf(32) As String
    Public Scan(32, 90) As Byte

    '---------------联系人 E4 / 接收组 E5 / 加密 E7 / 紧急 EM / 短信 EML-------------------
    Public E4num As Integer
    Public E4P(199), E4TY(200) As Integer
    Public E4Namebuf(200) As String
    Public OKClist(199), OKCtype(199) As Integer
    Public E5num, E7num, EMnum As Integer
    Public EMLnum, EMLDGV As Integer
    Public EMLP(31) As Integer
    Public EMLNamebuf(32) As String

    '---------------文件-------------------
    Public WDAT(5000) As String
    Public Com可用清单(255) As String
    Public WWss As String

    '---------------录音-------------------
    Public Const RECMax As Integer = 1000
    ''' <summary>
    ''' 16 MiB, 16,777,216 bytes; RecOpen copies a file in from byte 0 and RECnn counts the valid
    ''' bytes.
    ''' </summary>
    Public RECC(16 * 1024 * 1024 - 1) As Byte    '整个下载
    Public RECnn As Integer                      'RECC 字节数
    Public RECL As New List(Of Byte)
    ''' <summary>
    ''' Arrays sized by RECMax run from 0 to 1000, so they hold 1001 slots.
    ''' </summary>
    Public RCJJ(RECMax, 6) As Integer
    Public RECJJ(RECMax), RECJN(RECMax) As Integer
    Public RECJJn, RECNGn, JP As Integer
    ''' <summary>
    ''' Rows are fields and columns records: BNsortALL filters on rows 7, 2, 3, 8 and 9, and
    ''' BNSortPlay takes row 16 as the PCM file name.
    ''' </summary>
    Public REClist(16, RECMax) As String
    Public RECListSS(RECMax), WAVFilePH(RECMax) As String
    Public RECListDP As New List(Of String)
    Public RSortDate As New List(Of String)
    Public RSortCH As New List(Of String)
    Public RSortSrcID As New List(Of String)
    Public RSortDestID As New List(Of String)
    Public RSortDP As New List(Of Integer)
    ''' <summary>
    ''' Grid row Z is record RSortSP(Z); RSortDP holds every record, and CKALL copies it in whole.
    ''' </summary>
    Public RSortSP As New List(Of Integer)
    Public RECErrLS As New List(Of String)
    Public RECDLStop As Boolean
    Public LN录音条数R, LN录音条数RR As Integer
    Public BLListRECsave, BLLog As Boolean
    Public FLog(100000) As String
    Public FLogp As Integer
    Public Player As WaveOutEvent
    ''' <summary>
    ''' The position timer turns Player's byte count into milliseconds with PCMStream's
    ''' AverageBytesPerSecond; at 8000 Hz, 16-bit mono that is 16000 bytes a second, so 48000 bytes
    ''' reads as 3000 ms.
    ''' </summary>
    Public PCMStream As RawSourceWaveStream
    ''' <summary>
    ''' Set from 0 to 1 as TBVolumn.Value divided by its Maximum.
    ''' </summary>
    Public CurrentVolume As Single = 0.5
End Module
