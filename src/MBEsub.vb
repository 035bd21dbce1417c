Imports System.IO

''' <summary>
''' MBE 语音处理模块
''' </summary>
Module MBEsub

    ''' <summary>
    ''' AMBE2450文件读取和 PCM音频提取
    ''' </summary>
    ''' <param name="inputFile">输入 amb 文件的路径</param>
    ''' <param name="outputFile">输出 wav 文件的路径</param>
    Public Sub DecodeAMBE2450File(inputFile As String, outputFile As String)

        Dim frameCount As Integer = 0
        Const AMBE_FRAME_SIZE As Integer = 7  '//IMBE 语音块
        Const PCM_SAMPLES_PER_FRAME As Integer = 160 '// 每帧 PCM 数据 160 16bits 样本 (8kHz, 16bit mono),使用 Buffer.BlockCopy 可以高效地将 short[] 数组中的所有元素复制到 byte[] 数组中，无需手动循环逐个转换。

        Using decoder As New MBEDecoder

            Try

                Using fsInput As New FileStream(inputFile, FileMode.Open, FileAccess.Read)
                    Using fsOutput As New FileStream(outputFile, FileMode.Create, FileAccess.Write)


                        ' One 7-byte buffer is reused for every frame. The loop stops at the first
                        ' short read, so a trailing partial frame is dropped; for example, a
                        ' 15-byte file yields 2 frames.
                        Dim encodedData(AMBE_FRAME_SIZE - 1) As Byte
                        '读写文件, 
                        While fsInput.Read(encodedData, 0, AMBE_FRAME_SIZE) = AMBE_FRAME_SIZE
                            Try
                                Dim pcmData As Short() = decoder.DecodeFrame(encodedData)

                                ' 160 samples times 2 bytes gives 320 bytes per frame. The output
                                ' is headerless raw PCM. BlockCopy throws if pcmData holds fewer
                                ' than 160 shorts, which ends decoding.
                                Dim pcmBytes(PCM_SAMPLES_PER_FRAME * 2 - 1) As Byte
                                System.Buffer.BlockCopy(pcmData, 0, pcmBytes, 0, pcmBytes.Length)
                                fsOutput.Write(pcmBytes, 0, pcmBytes.Length)
                                frameCount += 1
                                Dim info = decoder.GetLastError()
                                If info.Item2 > 0 Then
                                End If
                                If frameCount Mod 100 = 0 Then

                                End If

                            Catch ex As Exception
                                ' Any frame error stops the whole file and reaches the caller.
                                ' Frames already written stay in the output.
                                Throw
                            End Try

                        End While
                    End Using
                End Using
            Catch ex As Exception
                ' A file that cannot be opened, read or written is the caller's to know of.
                Throw
            End Try
        End Using

    End Sub

End Module
