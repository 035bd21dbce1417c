''' <summary>
''' The radio's data blocks, each sized for the highest offset the code reads or writes.
''' </summary>
Module SC
    Public WW01(271) As Byte
    Public WW02(144 + 32 * 68 - 1) As Byte        '02 设置,按键,E7 加密 (68 字节)
    Public WW03(49) As Byte
    Public WW04(8016 + 255 * 72 - 1) As Byte      'E4 联系人 (40 字节), 8016 起 E5 接收组 (72 字节)
    Public WW05(787) As Byte                      'EM (48 字节), 784..787 单独工作
    Public WW06(16 + 32 * 90 - 1) As Byte         'E1 扫描 (90 字节)
    Public WW07(16 + 16 * 68 - 1) As Byte         'E0 区域 (68 字节)
    Public WW08(16 + 256 * 72 - 1) As Byte        '256 信道 (72 字节)
    Public WW0A(48) As Byte
    Public WW32(47) As Byte
    Public WWKL(39) As Byte                       '一键通 6 x 4 字节
    Public WWML(16 + 32 * 516 - 1) As Byte        '短信 (516 字节)
End Module
