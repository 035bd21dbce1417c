Imports System.Text
Imports System.Runtime.InteropServices

''' <summary>
''' mbelib DLL 的包装器 (mbelib_c_wrapper)
''' </summary>
Public Class MBELIBWrapper

    ''' <summary>
    ''' Handle returned by CreateDecoder and passed to the other calls. IntPtr.Zero means creation
    ''' failed. Whoever creates a handle must release it with DestroyDecoder.
    ''' </summary>
    Public DecoderHandle As IntPtr ' 解码器句柄


    ''' <summary>
    ''' 创建一个新的解码器实例
    ''' </summary>
    ''' <returns>解码器句柄（IntPtr），如果发生错误则返回 IntPtr.Zero</returns>
    <DllImport("mbeDecodeLib.dll", EntryPoint:="mbelib_create_decoder", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function CreateDecoder() As IntPtr
    End Function

    ''' <summary>
    ''' 销毁解码器实例
    ''' </summary>
    ''' <param name="decoder">要销毁的解码器句柄</param>
    <DllImport("mbeDecodeLib.dll", EntryPoint:="mbelib_destroy_decoder", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Sub DestroyDecoder(<[In]()> decoder As IntPtr)
    End Sub

    ''' <summary>
    ''' 解码一个 AMBE 帧 (49 bits encoded into 7 bytes) 到 PCM 音频
    ''' </summary>
    ''' <param name="decoder">解码器句柄</param>
    ''' <param name="encodedData">7 字节的 AMBE 数据,可以从文件读取一个记录</param>
    ''' <param name="pcmOut">用于存储输出 PCM 数据的缓冲区 (短整数数组,需要预先分配足够空间,例如 320 个 short)</param>
    ''' <returns>成功解码的 PCM 样本数量,失败返回 -1</returns>
    <DllImport("mbeDecodeLib.dll", EntryPoint:="mbelib_decode_frame", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function DecodeFrame(<[In]()> decoder As IntPtr, <[In](), MarshalAs(UnmanagedType.LPArray, SizeConst:=7)> encodedData As Byte(), <[Out]()> pcmOut As Short()) As Integer
    End Function

    ''' <summary>
    ''' 解码一个 AMBE 帧到浮点 PCM 音频
    ''' </summary>
    ''' <param name="decoder">解码器句柄</param>
    ''' <param name="encodedData">7字节的 AMBE 数据,可以从块文件(chirp_file)读取一个记录</param>
    ''' <param name="pcmOut">用于存储输出浮点 PCM 数据的缓冲区 (浮点数组,需要预先分配足够空间,例如 320 个 float，值范围 -1.0 ~ 1.0)</param>
    ''' <returns>成功解码的 PCM 样本数量,失败返回 -1</returns>
    <DllImport("mbeDecodeLib.dll", EntryPoint:="mbelib_decode_frame_float", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function DecodeFrameFloat(<[In]()> decoder As IntPtr, <[In](), MarshalAs(UnmanagedType.LPArray, SizeConst:=7)> encodedData As Byte(), <[Out]()> pcmOut As Single()) As Integer
    End Function

    ''' <summary>
    ''' 重置解码器状态,用于开始新的音频流。
    ''' </summary>
    ''' <param name="decoder">解码器句柄</param>
    <DllImport("mbeDecodeLib.dll", EntryPoint:="mbelib_reset_decoder", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Sub ResetDecoder(<[In]()> decoder As IntPtr)
    End Sub

    ''' <summary>
    ''' 获取最后的错误信息 
    ''' </summary>
    ''' <param name="decoder">解码器句柄</param>
    ''' <param name="errStr">用于存储错误字符串的 StringBuilder (需要预先分配足够容量)</param>
    ''' <param name="errCount">用于存储错误计数的整数</param>
    ''' <returns>0 表示成功, -1 表示发生错误</returns>
    <DllImport("mbeDecodeLib.dll", EntryPoint:="mbelib_get_last_error", CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function GetLastError(<[In]()> decoder As IntPtr, <[Out](), MarshalAs(UnmanagedType.LPStr)> errStr As StringBuilder, <Out> ByRef errCount As Integer) As Integer
    End Function

    ''' <summary>
    ''' 获取版本 
    ''' </summary>
    ''' <returns>api = mbelib_get_version()</returns>
    ''' 在 C# 中, const char* 在调用于p/invoke@C++源代码时，无法直接匹配 string 类型。可以是 byte[] 和 IntPtr。
    ''' 如果你直接使用 string 类型作为返回类型，互操作服务会尝试将其从 Unicode 转换为 ANSI 字符集，导致混乱的结果。
    ''' 在你的情况下，const char* 是一个 ANSI 字符串，因此要确保使用正确的编码。
    '''一种可靠的方法是将返回类型定义为 IntPtr，然后手动处理转换。
    <DllImport("mbeDecodeLib.dll", EntryPoint:="mbelib_get_version", CallingConvention:=CallingConvention.Cdecl)>
    Public Overloads Shared Function GetVersion() As IntPtr
    End Function

    ''' <summary>
    ''' 手动将 IntPtr 转换为 string
    ''' </summary>
    ''' 调用方法 martver As String = MBELIBWrapper.GetVersionString = "mbelib v2022-09-30"
    Public Shared Function GetVersionString() As String
        ' The return is declared IntPtr rather than String so the marshaller does not try to free
        ' the native const char* buffer. This code must not free it either.
        Dim versionPtr As IntPtr = GetVersion()
        ' Reads bytes up to the first null using the system ANSI code page. Returns Nothing if the
        ' pointer is IntPtr.Zero.
        Return Marshal.PtrToStringAnsi(versionPtr)
    End Function

End Class
