''' <summary>
''' One AMBE decoder of the native library behind MBELIBWrapper, for a Using block.
''' </summary>
Public Class MBEDecoder
    Implements IDisposable

    Private ReadOnly Wrapper As New MBELIBWrapper

    Public Sub New()
        Wrapper.DecoderHandle = MBELIBWrapper.CreateDecoder()
    End Sub

    ''' <summary>
    ''' Decodes one 7-byte frame into its 160 samples.
    ''' </summary>
    Public Function DecodeFrame(Frame As Byte()) As Short()
        Dim Pcm(159) As Short
        If MBELIBWrapper.DecodeFrame(Wrapper.DecoderHandle, Frame, Pcm) < 0 Then
            Throw New InvalidOperationException(GetLastError().Msg)
        End If
        Return Pcm
    End Function

    Public Function GetLastError() As (Code As Integer, Line As Integer, Msg As String)
        Dim SB As New System.Text.StringBuilder(256)
        Dim N As Integer
        Dim Code As Integer = MBELIBWrapper.GetLastError(Wrapper.DecoderHandle, SB, N)
        Return (Code, N, SB.ToString())
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Wrapper.DecoderHandle <> IntPtr.Zero Then MBELIBWrapper.DestroyDecoder(Wrapper.DecoderHandle)
        Wrapper.DecoderHandle = IntPtr.Zero
    End Sub
End Class
