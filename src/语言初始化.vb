''' <summary>
''' Loads the shared text table Csetting.LS. The first index picks the language row: 0 is Chinese, 1
''' is English and 2 is Korean, matching the language names at IDs 96 to 98. The second index is the
''' text ID that screens look up. This module only fills all three rows; choosing which row to
''' display happens elsewhere.
''' </summary>
Module 语言初始化
    ''' <summary>
    ''' Writes IDs 0 to 499 itself, then calls the helpers for 500 to 552, 600 to 694, 700 to 748
    ''' and 901 to 909, and Lang1800 the few texts above them. The highest index written is 1900, so LS
    ''' must already exist with bounds of at least (2, 1900). If LS is Nothing, the first write throws NullReferenceException. If it is
    ''' too small, the first write past its end throws IndexOutOfRangeException, and every entry
    ''' after that point stays unfilled. Each (row, ID) pair is written only once, so the order of
    ''' the blocks does not change the result. IDs that are never assigned, such as 148 or 170, are
    ''' left untouched.
    ''' </summary>
    Sub Lang_init()

        ' Adim.Modelname is read once, when this runs. IDs 0 and 10 store the string value, not a
        ' live link to the property. If the model name changes later, Lang_init has to run again,
        ' or these captions keep showing the old name.
        Csetting.LS(0, 0) = Adim.Modelname
        ' Row 0 and these two rows store whatever Adim.Modelname returns, unchanged, so if it is
        ' Nothing all three slots hold Nothing. The Chinese row of ID 10 is built with the &
        ' operator, which treats Nothing as an empty string. In that case the slot holds only "对讲机
        ' " with its trailing space.
        Csetting.LS(1, 0) = Adim.Modelname
        Csetting.LS(2, 0) = Adim.Modelname

        ' IDs 1 to 9 are the short top-level captions, from File through Tools. Each ID is a block
        ' of three lines in row order 0, 1, 2. A screen set to row r reads LS(r, id), so with row
        ' 1 selected, ID 1 yields "File".
        Csetting.LS(0, 1) = "文件"
        Csetting.LS(1, 1) = "File"
        Csetting.LS(2, 1) = "파일"

        ' Rows 1 and 2 hold the same English word here, so a Korean screen shows "Model" for ID 2.
        ' The two rows are separate strings. Changing the English line alone leaves the Korean row
        ' with the old copy, and this pattern repeats for many IDs below.
        Csetting.LS(0, 2) = "机型"
        Csetting.LS(1, 2) = "Model"
        Csetting.LS(2, 2) = "Model"

        ' 选项 "编辑"
        Csetting.LS(0, 3) = "编辑"
        Csetting.LS(1, 3) = "Edit"
        Csetting.LS(2, 3) = "Edit"

        Csetting.LS(0, 4) = "编程"
        Csetting.LS(1, 4) = "Program"
        Csetting.LS(2, 4) = "프로그램"

        ' ID 5 and ID 32 end up with the same Korean text, 설정, in row 2, even though their English
        ' rows differ ("Setting" and "Tones"). Each slot is independent, so changing one Korean
        ' caption does not reach the other.
        Csetting.LS(0, 5) = "设置"
        Csetting.LS(1, 5) = "Setting"
        Csetting.LS(2, 5) = "설정"

        Csetting.LS(0, 6) = "关于"
        Csetting.LS(1, 6) = "About"
        Csetting.LS(2, 6) = "About"

        Csetting.LS(0, 7) = "帮助"
        Csetting.LS(1, 7) = "Help"
        Csetting.LS(2, 7) = "도움말"

        ' ID 8 labels the language choice, and IDs 96 to 98 supply the three language names. The
        ' row decides which language the names are written in. For example, with row 1 selected,
        ' ID 96 reads "Chinese", and with row 0 it reads "中文".
        Csetting.LS(0, 8) = "语言"
        Csetting.LS(1, 8) = "Language"
        Csetting.LS(2, 8) = "언어"

        Csetting.LS(0, 9) = "工具"
        Csetting.LS(1, 9) = "Tools"
        Csetting.LS(2, 9) = "툴바"

        ' Only the Chinese row adds the prefix "对讲机 " with a trailing space. For a model name "X",
        ' the Chinese text is "对讲机 X", while English and Korean show just "X".
        Csetting.LS(0, 10) = "对讲机 " & Adim.Modelname
        Csetting.LS(1, 10) = Adim.Modelname
        Csetting.LS(2, 10) = Adim.Modelname

        ' IDs 11 to 16 are section captions. ID 12 and ID 48 share the Korean text 일반 매개변수, while
        ' their English differs: "General Settings" against "Basic Settings".
        Csetting.LS(0, 11) = "基本信息"
        Csetting.LS(1, 11) = "Basic Information"
        Csetting.LS(2, 11) = "무전기 정보"

        Csetting.LS(0, 12) = "整机参数"
        Csetting.LS(1, 12) = "General Settings"
        Csetting.LS(2, 12) = "일반 매개변수"

        Csetting.LS(0, 13) = "区域信息"
        Csetting.LS(1, 13) = "Zone"
        Csetting.LS(2, 13) = "존"

        Csetting.LS(0, 14) = "信道信息"
        Csetting.LS(1, 14) = "Channels"
        Csetting.LS(2, 14) = "채널 정보"

        Csetting.LS(0, 15) = "数字服务"
        Csetting.LS(1, 15) = "Digital Services"
        Csetting.LS(2, 15) = "Digital Services"

        Csetting.LS(0, 16) = "扫描列表"
        Csetting.LS(1, 16) = "Scan"
        Csetting.LS(2, 16) = "스캔 목록"
        ' IDs 17 to 20 name four channel kinds. For 19 and 20, row 2 keeps the English text. The
        ' missing blank line before 17 has no effect, because only the index decides the slot.
        Csetting.LS(0, 17) = "数字信道"
        Csetting.LS(1, 17) = "Digital Channel"
        Csetting.LS(2, 17) = "디지털 채널"

        Csetting.LS(0, 18) = "模拟信道"
        Csetting.LS(1, 18) = "Analog Channel"
        Csetting.LS(2, 18) = "아날로그 채널"

        Csetting.LS(0, 19) = "混合数字优先信道"
        Csetting.LS(1, 19) = "Mix Digital Prior CH"
        Csetting.LS(2, 19) = "Mix Digital Prior CH"

        Csetting.LS(0, 20) = "混合模拟优先信道"
        Csetting.LS(1, 20) = "Mix Analog Prior CH"
        Csetting.LS(2, 20) = "Mix Analog Prior CH"

        Csetting.LS(0, 21) = "漫游列表"
        Csetting.LS(1, 21) = "Roam List"
        Csetting.LS(2, 21) = "Roam List"

        Csetting.LS(0, 22) = "语音加密"
        Csetting.LS(1, 22) = "Voice Encryption"
        Csetting.LS(2, 22) = "음성 암호화"

        ' IDs 23, 162 and 179 all carry the Chinese text 联系人, but their English rows are "Digital
        ' Contacts", "Contact" and "Contact", and only 23 and 179 share the Korean 연락처. A screen
        ' must use the specific ID it was built against to get its own wording.
        Csetting.LS(0, 23) = "联系人"
        Csetting.LS(1, 23) = "Digital Contacts"
        Csetting.LS(2, 23) = "연락처"

        Csetting.LS(0, 24) = "接收组列表"
        Csetting.LS(1, 24) = "Rx Group List"
        Csetting.LS(2, 24) = "그룹 목록"

        Csetting.LS(0, 25) = "数字告警"
        Csetting.LS(1, 25) = "Digital Emergency"
        Csetting.LS(2, 25) = "Digital Emergency"

        Csetting.LS(0, 26) = "倒放"
        Csetting.LS(1, 26) = "Man Down"
        Csetting.LS(2, 26) = "Man Down"

        ' 卫星定位
        Csetting.LS(0, 27) = "卫星定位"
        Csetting.LS(1, 27) = "GPS"
        Csetting.LS(2, 27) = "GPS"

        '按键
        Csetting.LS(0, 28) = "按键"
        Csetting.LS(1, 28) = "Button"
        Csetting.LS(2, 28) = "버튼"

        ' 数字基本设置
        Csetting.LS(0, 29) = "数字基本设置"
        Csetting.LS(1, 29) = "Digital Settings"
        Csetting.LS(2, 29) = "Digital Settings"

        ' 信令
        Csetting.LS(0, 30) = "信令"
        Csetting.LS(1, 30) = "Signalling"
        Csetting.LS(2, 30) = "Signalling"

        ' 声音
        Csetting.LS(0, 31) = "声音"
        Csetting.LS(1, 31) = "Audio"
        Csetting.LS(2, 31) = "오디오"

        ' 提示音
        Csetting.LS(0, 32) = "提示音"
        Csetting.LS(1, 32) = "Tones"
        Csetting.LS(2, 32) = "설정"

        ' ID 80 repeats the Chinese and English text of this ID and of 37, but its Korean row is
        ' 마이크 게인 instead of the English copy kept in 33 and 37.
        Csetting.LS(0, 33) = "麦克风增益"
        Csetting.LS(1, 33) = "Mic Gain"
        Csetting.LS(2, 33) = "Mic Gain"

        Csetting.LS(0, 34) = "电池省电"
        Csetting.LS(1, 34) = "Battery Save"
        Csetting.LS(2, 34) = "Battery Save"

        Csetting.LS(0, 35) = "单独工作"
        Csetting.LS(1, 35) = "Lone Worker"
        Csetting.LS(2, 35) = "혼자 일하다"

        ' IDs 32 and 36 hold identical text in all three rows, and so do 33 and 37, and 26 and 72.
        ' They are still separate slots, so editing one leaves the other as it was.
        Csetting.LS(0, 36) = "提示音"
        Csetting.LS(1, 36) = "Tones"
        Csetting.LS(2, 36) = "설정"

        Csetting.LS(0, 37) = "麦克风增益"
        Csetting.LS(1, 37) = "Mic Gain"
        Csetting.LS(2, 37) = "Mic Gain"

        Csetting.LS(0, 38) = "省电比例"
        Csetting.LS(1, 38) = "Save Scale"
        Csetting.LS(2, 38) = "Save Scale"

        ' Unit hints are part of the stored caption, such as "(秒)" in row 0 against "(s)" in row
        ' 1, or "(毫秒)" against "(ms)" at 51. A screen that appended its own unit to these texts
        ' would show it twice.
        Csetting.LS(0, 39) = "延时时间(秒)"
        Csetting.LS(1, 39) = "Delay Time(s)"
        Csetting.LS(2, 39) = "Delay Time(s)"

        ' IDs 40, 68 and 69 all label a password. 68 and 69 share the English "Password" and
        ' differ in their Chinese and Korean rows, so each screen sees its own wording only if it
        ' uses its own ID.
        Csetting.LS(0, 40) = "读写密码"
        Csetting.LS(1, 40) = "Programming(R/W) Password"
        Csetting.LS(2, 40) = "Programming(R/W) Password"

        ' 信道
        Csetting.LS(0, 41) = "增加信道"
        Csetting.LS(1, 41) = "Add Channel"
        Csetting.LS(2, 41) = "추가 채널"

        Csetting.LS(0, 42) = "删除信道"
        Csetting.LS(1, 42) = "Delete Channnel"
        Csetting.LS(2, 42) = "Delete 채널"

        Csetting.LS(0, 43) = "编辑信道"
        Csetting.LS(1, 43) = "Edit Channel"
        Csetting.LS(2, 43) = "채널을 채널"

        ' ID 44 and ID 1823 hold identical text in all three rows (关闭, Close, 닫기). They stay
        ' separate slots, so a change to one caption has to be repeated in the other if both
        ' should match.
        Csetting.LS(0, 44) = "关闭"
        Csetting.LS(1, 44) = "Close"
        Csetting.LS(2, 44) = "닫기"

        ' 数字信道
        Csetting.LS(0, 45) = "数字基本参数"
        Csetting.LS(1, 45) = "Digital Settings"
        Csetting.LS(2, 45) = "Digital 설정"

        ' ID 46 pairs with 432. The Chinese rows differ only in 其他 against 所有, and the English
        ' rows read "Close Other Form" and "Close All Form".
        Csetting.LS(0, 46) = "关闭其他页面"
        Csetting.LS(1, 46) = "Close Other Form"
        Csetting.LS(2, 46) = "다른 양식을 닫습니다"

        Csetting.LS(0, 47) = "可选功能"
        Csetting.LS(1, 47) = "Optional function"
        Csetting.LS(2, 47) = "Optional function"



        ' The blank lines above do not create a gap in the numbering: IDs run straight from 47 to
        ' 48.
        Csetting.LS(0, 48) = "基本设置"
        Csetting.LS(1, 48) = "Basic Settings"
        Csetting.LS(2, 48) = "일반 매개변수"

        Csetting.LS(0, 49) = "CPS数据文件名"
        Csetting.LS(1, 49) = "CPS Data File Name"
        Csetting.LS(2, 49) = "CPS Data File Name"

        Csetting.LS(0, 50) = "本机ID(数字)"
        Csetting.LS(1, 50) = "Radio ID(Digital)"
        Csetting.LS(2, 50) = "Radio ID(Digital)"

        Csetting.LS(0, 51) = "组呼保持时间(毫秒)"
        Csetting.LS(1, 51) = "Group Call Hang Time(ms)"
        Csetting.LS(2, 51) = "그룹 통화 중단 시간(ms)"

        Csetting.LS(0, 52) = "远程监听持续时间(秒)"
        Csetting.LS(1, 52) = "Remote Monitor Duration(s)"
        Csetting.LS(2, 52) = "원격 모니터 지속 시간(s)"

        Csetting.LS(0, 53) = "遥毙解码源ID"
        Csetting.LS(1, 53) = "Kill Decode Source ID"
        Csetting.LS(2, 53) = "Kill Decode Source ID"

        ' Several IDs from 51 to 55 reappear at 402 to 404 with the same Chinese text but
        ' different English wording. Here 54 reads "Private Call Hang Time(ms)" and 403 reads
        ' "Single Call Hang Time(ms)". Likewise, 55 reads "Pri Channel Hold Time(ms)" while 404
        ' reads "Call Confirm Waiting Time(ms)". Which wording a user sees depends only on which
        ' ID the screen looks up.
        Csetting.LS(0, 54) = "个呼保持时间(毫秒)"
        Csetting.LS(1, 54) = "Private Call Hang Time(ms)"
        Csetting.LS(2, 54) = "개별 통화 끊김 시간(ms)"

        Csetting.LS(0, 55) = "优先信道保持时间(毫秒)"
        Csetting.LS(1, 55) = "Pri Channel Hold Time(ms)"
        Csetting.LS(2, 55) = "Pri Channel Hold Time(ms)"

        ' IDs 56 to 60 are decode options, each with 解码 at the end of its Chinese text. IDs 407 to
        ' 411 hold the same Chinese texts with that suffix removed, in the same order.
        Csetting.LS(0, 56) = "遥晕激活解码"
        Csetting.LS(1, 56) = "Radio Disable/Enable Decode"
        Csetting.LS(2, 56) = "Radio Disable/Enable Decode"

        Csetting.LS(0, 57) = "呼叫提示解码"
        Csetting.LS(1, 57) = "Call Alert Decode"
        Csetting.LS(2, 57) = "콜 알림 디코딩"

        Csetting.LS(0, 58) = "远程监听解码"
        Csetting.LS(1, 58) = "Remote Monitor Decode"
        Csetting.LS(2, 58) = "Remote Monitor Decode"

        Csetting.LS(0, 59) = "遥毙解码"
        Csetting.LS(1, 59) = "Radio Kill Decode"
        Csetting.LS(2, 59) = "Radio Kill Decode"

        Csetting.LS(0, 60) = "对讲机检查解码"
        Csetting.LS(1, 60) = "Radio Check Decode"
        Csetting.LS(2, 60) = "Radio Check Decode"

        ' IDs 61 to 67 label device information fields: model name, serial number, firmware
        ' version and date, last programmed time, software version and radio type. They are
        ' captions only; the values shown next to them come from elsewhere.
        Csetting.LS(0, 61) = "机型名称"
        Csetting.LS(1, 61) = "Model Name"
        Csetting.LS(2, 61) = "모델 이름"

        Csetting.LS(0, 62) = "序列号"
        Csetting.LS(1, 62) = "Serial No."
        Csetting.LS(2, 62) = "시리얼 번호"

        Csetting.LS(0, 63) = "固件版本"
        Csetting.LS(1, 63) = "Firmware Version"
        Csetting.LS(2, 63) = "점웨어 버전"

        Csetting.LS(0, 64) = "固件更新日期"
        Csetting.LS(1, 64) = "Firmware Update Date"
        Csetting.LS(2, 64) = "Firmware Update Date"

        Csetting.LS(0, 65) = "最后编程日期"
        Csetting.LS(1, 65) = "Last Programmed Time"
        Csetting.LS(2, 65) = "마지막 프로그램 시간"

        Csetting.LS(0, 66) = "CPS软件版本"
        Csetting.LS(1, 66) = "CPS Software Version"
        Csetting.LS(2, 66) = "CPS Software Version"

        Csetting.LS(0, 67) = "对讲机类型"
        Csetting.LS(1, 67) = "Radio Type"
        Csetting.LS(2, 67) = "Radio Type"

        Csetting.LS(0, 68) = "读写频密码"
        Csetting.LS(1, 68) = "Password"
        Csetting.LS(2, 68) = "비밀번호"

        Csetting.LS(0, 69) = "密码"
        Csetting.LS(1, 69) = "Password"
        Csetting.LS(2, 69) = "확인하다"

        ' ID 70 repeats the Chinese text of ID 34, but its English and Korean rows are separate
        ' strings with their own spelling. The two captions can therefore differ per language.
        Csetting.LS(0, 70) = "电池省电"
        Csetting.LS(1, 70) = "Battrey Save"
        Csetting.LS(2, 70) = "배터리 절전"

        Csetting.LS(0, 71) = "省电模式"
        Csetting.LS(1, 71) = "Battrey Save Mode"
        Csetting.LS(2, 71) = "배터리 절전 방법"

        Csetting.LS(0, 72) = "倒放"
        Csetting.LS(1, 72) = "Man Down"
        Csetting.LS(2, 72) = "Man Down"

        Csetting.LS(0, 73) = "倒放报警延迟时间(秒)"
        Csetting.LS(1, 73) = "Delay Time(S)"
        Csetting.LS(2, 73) = "지연 시간(S)"

        Csetting.LS(0, 74) = "倒放预警报警时间(秒)"
        Csetting.LS(1, 74) = "Pre-Alert Time(s)"
        Csetting.LS(2, 74) = "지연 시간"

        Csetting.LS(0, 75) = "倒放报警倾斜角"
        Csetting.LS(1, 75) = "Activation Angle"
        Csetting.LS(2, 75) = "활성화 각도"

        ' IDs 35 and 211 share the Korean text 혼자 일하다, while ID 76 uses 단독으로 일하다. All three share
        ' the Chinese 单独工作 and the English "Lone Worker".
        Csetting.LS(0, 76) = "单独工作"
        Csetting.LS(1, 76) = "Lone Worker"
        Csetting.LS(2, 76) = "단독으로 일하다"

        Csetting.LS(0, 77) = "预警提示音"
        Csetting.LS(1, 77) = "Alert Tone"
        Csetting.LS(2, 77) = "지연 시간"

        Csetting.LS(0, 78) = "响应时间(分钟)"
        Csetting.LS(1, 78) = "Responese Time(Minute)"
        Csetting.LS(2, 78) = "Responese Time(Minute)"

        Csetting.LS(0, 79) = "预警时间(秒)"
        Csetting.LS(1, 79) = "Reminder(s)"
        Csetting.LS(2, 79) = "Reminder(s)"

        '麦克风增益
        Csetting.LS(0, 80) = "麦克风增益"
        Csetting.LS(1, 80) = "Mic Gain"
        Csetting.LS(2, 80) = "마이크 게인"

        Csetting.LS(0, 81) = "内置麦克风增益(分贝)"
        Csetting.LS(1, 81) = "Internal Mic Gain(dB)"
        Csetting.LS(2, 81) = "Internal Mic 게인(dB)"

        Csetting.LS(0, 82) = "模拟麦克风增益(分贝)"
        Csetting.LS(1, 82) = "Analogue Mic Gain(dB)"
        Csetting.LS(2, 82) = "Analogue Mic 게인(dB)"

        ' IDs 83 to 85 give Low, Middle and High. Row 2 of 84 keeps the English "Middle" while 83
        ' and 85 are Korean, so a Korean list built from these three IDs mixes the two languages.
        Csetting.LS(0, 83) = "低"
        Csetting.LS(1, 83) = "Low"
        Csetting.LS(2, 83) = "낮음"

        Csetting.LS(0, 84) = "中"
        Csetting.LS(1, 84) = "Middle"
        Csetting.LS(2, 84) = "Middle"

        Csetting.LS(0, 85) = "高"
        Csetting.LS(1, 85) = "High"
        Csetting.LS(2, 85) = "높음"


        ' 声音
        Csetting.LS(0, 86) = "声音"
        Csetting.LS(1, 86) = "Audio"
        Csetting.LS(2, 86) = "오디오"

        Csetting.LS(0, 87) = "静噪电平级别"
        Csetting.LS(1, 87) = "Squelch Level"
        Csetting.LS(2, 87) = "Squelch Level"


        Csetting.LS(0, 88) = "语音播报"
        Csetting.LS(1, 88) = "Zone/Channel Announcement"
        Csetting.LS(2, 88) = "Zone/Channel Announcement"

        Csetting.LS(0, 89) = "最大音量"
        Csetting.LS(1, 89) = "Maximum Volume"
        Csetting.LS(2, 89) = "M최대 볼륨"

        Csetting.LS(0, 90) = "最小音量"
        Csetting.LS(1, 90) = "Minimum Volume"
        Csetting.LS(2, 90) = "최소 볼륨"

        Csetting.LS(0, 91) = "频率范围"
        Csetting.LS(1, 91) = "Frequency Range"
        Csetting.LS(2, 91) = "주파수 범위"

        ' IDs 92 to 95 are the file actions New, Open, Save and Exit. IDs 95, 146 and 172 all read
        ' 退出 and "Exit", but only 95 has a Korean word (종료) in row 2. The other two keep the
        ' English.
        Csetting.LS(0, 92) = "新建"
        Csetting.LS(1, 92) = "New"
        Csetting.LS(2, 92) = "신규"

        Csetting.LS(0, 93) = "打开"
        Csetting.LS(1, 93) = "Open"
        Csetting.LS(2, 93) = "개방"

        Csetting.LS(0, 94) = "保存"
        Csetting.LS(1, 94) = "Save"
        Csetting.LS(2, 94) = "저장"

        Csetting.LS(0, 95) = "退出"
        Csetting.LS(1, 95) = "Exit"
        Csetting.LS(2, 95) = "종료"

        Csetting.LS(0, 96) = "中文"
        Csetting.LS(1, 96) = "Chinese"
        Csetting.LS(2, 96) = "중국어"

        Csetting.LS(0, 97) = "英文"
        Csetting.LS(1, 97) = "English"
        Csetting.LS(2, 97) = "영어"

        Csetting.LS(0, 98) = "韩文"
        Csetting.LS(1, 98) = "Korean"
        Csetting.LS(2, 98) = "한국어"

        ' ID 99 and ID 174 both label the port. Row 1 of 99 spells out "Communication Port", and
        ' row 1 of 174 reads "Com Port".
        Csetting.LS(0, 99) = "通讯端口"
        Csetting.LS(1, 99) = "Communication Port"
        Csetting.LS(2, 99) = "Communication Port"

        Csetting.LS(0, 100) = "关闭所有提示音"
        Csetting.LS(1, 100) = "Disable All Tones"
        Csetting.LS(2, 100) = "Disable All Tones"

        Csetting.LS(0, 101) = "低电告警音"
        Csetting.LS(1, 101) = "Battery Warming Tone"
        Csetting.LS(2, 101) = "Battery Warming Tone"

        Csetting.LS(0, 102) = "信道空闲指示提示音"
        Csetting.LS(1, 102) = "Channel Free Indication Tone"
        Csetting.LS(2, 102) = "Channel Free Indication Tone"

        Csetting.LS(0, 103) = "通话允许提示音"
        Csetting.LS(1, 103) = "Talk Permit Tone"
        Csetting.LS(2, 103) = "Talk Permit Tone"

        ' IDs 104 to 107 are one set of mode values: Off, Analog, Digital, and both. IDs 494 to
        ' 496 hold a parallel set with longer English text, such as "Analog Mode Only" against
        ' "Analog".
        Csetting.LS(0, 104) = "禁止"
        Csetting.LS(1, 104) = "Off"
        Csetting.LS(2, 104) = "Off"

        Csetting.LS(0, 105) = "模拟"
        Csetting.LS(1, 105) = "Analog"
        Csetting.LS(2, 105) = "Analog"

        Csetting.LS(0, 106) = "数字"
        Csetting.LS(1, 106) = "Digital"
        Csetting.LS(2, 106) = "Digital"

        Csetting.LS(0, 107) = "模拟和数字"
        Csetting.LS(1, 107) = "Analog & Digital"
        Csetting.LS(2, 107) = "Analog & Digital"

        Csetting.LS(0, 108) = "音量"
        Csetting.LS(1, 108) = "Tone Setting"
        Csetting.LS(2, 108) = "Tone Setting"

        Csetting.LS(0, 109) = "固定提示音音量等级"
        Csetting.LS(1, 109) = "Alert Fixed"
        Csetting.LS(2, 109) = "Alert Fixed"

        ' ID 110 and ID 111 are single captions. ID 414 combines them as 遥晕激活/遥毙 and "Radio
        ' Active/Kill", and 407 and 410 repeat them in the write options group.
        Csetting.LS(0, 110) = "遥毙"
        Csetting.LS(1, 110) = "Radio Kill"
        Csetting.LS(2, 110) = "Radio Kill"

        Csetting.LS(0, 111) = "激活"
        Csetting.LS(1, 111) = "Rdio Active"
        Csetting.LS(2, 111) = "Rdio Active"

        Csetting.LS(0, 112) = "错误操作警告"
        Csetting.LS(1, 112) = "Warnning"
        Csetting.LS(2, 112) = "Warnning"

        Csetting.LS(0, 113) = "遇忙禁发"
        Csetting.LS(1, 113) = "Channel Busy Lock"
        Csetting.LS(2, 113) = "Channel Busy Lock"

        ' IDs 114 and 115 are the short TOT captions. The detailed TOT settings with unit hints
        ' follow at 233 to 237.
        Csetting.LS(0, 114) = "通话超时"
        Csetting.LS(1, 114) = "TOT"
        Csetting.LS(2, 114) = "TOT"

        Csetting.LS(0, 115) = "通话超时预提醒"
        Csetting.LS(1, 115) = "TOT Pre Alarm"
        Csetting.LS(2, 115) = "TOT Pre Alarm"

        ' IDs 116 to 119 are call-type captions, and 383 to 385 repeat three of them. Row 2 of 384
        ' is Korean (그룹 호출), while row 2 of 118 keeps "Group Call". A Korean screen therefore
        ' shows different text for these two IDs.
        Csetting.LS(0, 116) = "呼出"
        Csetting.LS(1, 116) = "Call Out"
        Csetting.LS(2, 116) = "Call Out"

        Csetting.LS(0, 117) = "单呼"
        Csetting.LS(1, 117) = "Private Call"
        Csetting.LS(2, 117) = "Private Call"

        Csetting.LS(0, 118) = "组呼"
        Csetting.LS(1, 118) = "Group Call"
        Csetting.LS(2, 118) = "Group Call"

        Csetting.LS(0, 119) = "全呼"
        Csetting.LS(1, 119) = "All Call"
        Csetting.LS(2, 119) = "All Call"

        ' IDs 120 to 130 name tone events and tone choices. IDs 131 and 132 then give an Off/On
        ' pair used by these options.
        Csetting.LS(0, 120) = "低电提醒"
        Csetting.LS(1, 120) = "Battery Low"
        Csetting.LS(2, 120) = "Battery Low"

        Csetting.LS(0, 121) = "空信道"
        Csetting.LS(1, 121) = "Empty Channel"
        Csetting.LS(2, 121) = "Empty Channel"

        Csetting.LS(0, 122) = "扫描列表为空"
        Csetting.LS(1, 122) = "Scan List Empty"
        Csetting.LS(2, 122) = "스캔 목록 Empty"

        Csetting.LS(0, 123) = "联系人列表为空"
        Csetting.LS(1, 123) = "Empty Contacts"
        Csetting.LS(2, 123) = "Empty Contacts"

        Csetting.LS(0, 124) = "报警停留"
        Csetting.LS(1, 124) = "Alarm Hold"
        Csetting.LS(2, 124) = "Alarm Hold"

        Csetting.LS(0, 125) = "开机"
        Csetting.LS(1, 125) = "Power On"
        Csetting.LS(2, 125) = "Power On"

        Csetting.LS(0, 126) = "报警提示音"
        Csetting.LS(1, 126) = "Alarm Play"
        Csetting.LS(2, 126) = "Alarm Play"

        Csetting.LS(0, 127) = "呼叫提示"
        Csetting.LS(1, 127) = "Call Alert"
        Csetting.LS(2, 127) = "Call Alert"

        Csetting.LS(0, 128) = "优先信道提示音"
        Csetting.LS(1, 128) = "Pri Channel"
        Csetting.LS(2, 128) = "Pri Channel"

        Csetting.LS(0, 129) = "发送失败提示音"
        Csetting.LS(1, 129) = "Failed To Transmit"
        Csetting.LS(2, 129) = "실패 신호음 보내기"

        ' The table holds several separate off/on captions: 104 alone, 131 with 132, and 157 with
        ' 158. Their English differs, for example "Open" at 132 against "ON" at 158. A screen has
        ' to use the pair it was designed for.
        Csetting.LS(0, 130) = "单音"
        Csetting.LS(1, 130) = "Mono Tone"
        Csetting.LS(2, 130) = "Mono Tone"

        Csetting.LS(0, 131) = "关"
        Csetting.LS(1, 131) = "Off"
        Csetting.LS(2, 131) = "Off"

        Csetting.LS(0, 132) = "开"
        Csetting.LS(1, 132) = "Open"
        Csetting.LS(2, 132) = "열림"

        ' IDs 133 and 134 label the upgrade screen. The matching result and status messages are in
        ' Lang_message: 526, 527, 528, 530, 536 and 539 to 541.
        Csetting.LS(0, 133) = "固件升级"
        Csetting.LS(1, 133) = "Firmware Upgrade"
        Csetting.LS(2, 133) = "펌웨어 업그레이드"

        Csetting.LS(0, 134) = "升级"
        Csetting.LS(1, 134) = "Upgrade"
        Csetting.LS(2, 134) = "업그레이드"

        ' 扫描
        Csetting.LS(0, 135) = "扫描模式"
        Csetting.LS(1, 135) = "Scan Mode"
        Csetting.LS(2, 135) = "Scan Mode"

        ' IDs 135 to 137 are the scan mode caption and its two values. ID 277 repeats "Carrier"
        ' (载波) as a separate slot.
        Csetting.LS(0, 136) = "载波"
        Csetting.LS(1, 136) = "Carrier"
        Csetting.LS(2, 136) = "Carrier"

        Csetting.LS(0, 137) = "时间"
        Csetting.LS(1, 137) = "Time"
        Csetting.LS(2, 137) = "Time"

        ' 扰频
        Csetting.LS(0, 138) = "扰频"
        ' IDs 138 to 140 form the scramble group. Row 0 of 139 reads 自定义 and row 1 reads "Define".
        Csetting.LS(1, 138) = "Scramble"
        Csetting.LS(2, 138) = "Scramble"

        Csetting.LS(0, 139) = "自定义"
        Csetting.LS(1, 139) = "Define"
        Csetting.LS(2, 139) = "Define"

        Csetting.LS(0, 140) = "压扩"
        Csetting.LS(1, 140) = "Compander"
        Csetting.LS(2, 140) = "Compander"

        ' 从对讲机读取数据
        Csetting.LS(0, 141) = "读频"
        ' IDs 141 and 142 have short Chinese texts but long English ones ("Read Data From Radio").
        ' ID 145 reuses the Chinese 写频 with the short English "Write". Layouts sized for row 0
        ' need room for the longer row 1 text.
        Csetting.LS(1, 141) = "Read Data From Radio"
        Csetting.LS(2, 141) = "라디오에서 읽다"

        ' 写入数据到对讲机
        Csetting.LS(0, 142) = "写频"
        Csetting.LS(1, 142) = "Write Data To Radio"
        Csetting.LS(2, 142) = "라디오에 쓰기"

        ' IDs 143 to 146 form one small group. ID 144 has the same English as 401 ("Radio ID"),
        ' but a different Chinese text (本机ID against 本机ID号).
        Csetting.LS(0, 143) = "ID自动增加1"
        Csetting.LS(1, 143) = "ID Auto Add"
        Csetting.LS(2, 143) = "ID Auto Add"

        Csetting.LS(0, 144) = "本机ID"
        Csetting.LS(1, 144) = "Radio ID"
        Csetting.LS(2, 144) = "무전기 ID"

        Csetting.LS(0, 145) = "写频"
        Csetting.LS(1, 145) = "Write"
        Csetting.LS(2, 145) = "Write"

        Csetting.LS(0, 146) = "退出"
        Csetting.LS(1, 146) = "Exit"
        Csetting.LS(2, 146) = "Exit"

        ' 时间同步
        Csetting.LS(0, 147) = "时间同步"
        Csetting.LS(1, 147) = "Clock Synchronization"
        Csetting.LS(2, 147) = "클록 동기화"

        ' ID 148 is skipped between 147 and 149. This routine writes nothing there, so a lookup of
        ' 148 returns whatever LS held before the call.
        Csetting.LS(0, 149) = "频率(Hz)"
        ' Row 2 leaves out the unit hint that rows 0 and 1 carry, so the Korean caption has no
        ' "(Hz)".
        Csetting.LS(1, 149) = "Frequency(Hz)"
        Csetting.LS(2, 149) = "주파수"

        ' IDs 150 to 155 describe key presses. For 151 to 153, rows 1 and 2 store short key labels
        ' ("M", "M1", "M2"), while row 0 names the keys in words, and 159 does the same with "TK".
        Csetting.LS(0, 150) = "长按键时间(秒)"
        Csetting.LS(1, 150) = "Long Press Duration(s)"
        Csetting.LS(2, 150) = "Long Press Duration(s)"

        Csetting.LS(0, 151) = "菜单键"
        Csetting.LS(1, 151) = "M"
        Csetting.LS(2, 151) = "M"

        Csetting.LS(0, 152) = "侧键1"
        Csetting.LS(1, 152) = "M1"
        Csetting.LS(2, 152) = "M1"

        Csetting.LS(0, 153) = "侧键2"
        Csetting.LS(1, 153) = "M2"
        Csetting.LS(2, 153) = "M2"

        Csetting.LS(0, 154) = "长按"
        Csetting.LS(1, 154) = "Long Press"
        Csetting.LS(2, 154) = "길게 누르기"

        Csetting.LS(0, 155) = "短按"
        Csetting.LS(1, 155) = "Short Press"
        Csetting.LS(2, 155) = "짧게 누르기"

        ' 按键
        Csetting.LS(0, 156) = "按键"
        ' IDs 28, 156 and 183 share the Chinese 按键 and the English "Button". 28 and 183 use 버튼 in
        ' row 2, while 156 uses 단추.
        Csetting.LS(1, 156) = "Button"
        Csetting.LS(2, 156) = "단추"

        Csetting.LS(0, 157) = "关闭"
        Csetting.LS(1, 157) = "Off"
        Csetting.LS(2, 157) = "Off"

        Csetting.LS(0, 158) = "开启"
        Csetting.LS(1, 158) = "ON"
        Csetting.LS(2, 158) = "ON"

        Csetting.LS(0, 159) = "顶键"
        Csetting.LS(1, 159) = "TK"
        Csetting.LS(2, 159) = "TK"

        ' 联系人列表
        Csetting.LS(0, 160) = "序号"
        ' IDs 160 to 169 are contact list column headers and values. ID 160 and ID 269 hold
        ' identical text in all three rows.
        Csetting.LS(1, 160) = "No."
        Csetting.LS(2, 160) = "No."

        Csetting.LS(0, 161) = "模式"
        Csetting.LS(1, 161) = "Mode"
        Csetting.LS(2, 161) = "Mode"

        Csetting.LS(0, 162) = "联系人"
        Csetting.LS(1, 162) = "Contact"
        Csetting.LS(2, 162) = "Contact"

        Csetting.LS(0, 163) = "类型"
        Csetting.LS(1, 163) = "Type"
        Csetting.LS(2, 163) = "Type"

        Csetting.LS(0, 164) = "短信"
        Csetting.LS(1, 164) = "Message"
        Csetting.LS(2, 164) = "Message"

        ' Row 0 of 165 is 数字, the same as 106 and 289, but its English is "DMR" instead of
        ' "Digital". The shared Chinese text does not mean the IDs are interchangeable.
        Csetting.LS(0, 165) = "数字"
        Csetting.LS(1, 165) = "DMR"
        Csetting.LS(2, 165) = "DMR"

        Csetting.LS(0, 166) = "模拟"
        Csetting.LS(1, 166) = "Analog"
        Csetting.LS(2, 166) = "Analog"

        Csetting.LS(0, 167) = "呼叫"
        Csetting.LS(1, 167) = "Call"
        Csetting.LS(2, 167) = "Call"

        Csetting.LS(0, 168) = "短信"
        Csetting.LS(1, 168) = "Message"
        Csetting.LS(2, 168) = "Message"

        ' ID 169 shares the Chinese prefix 一键通 with 666 to 671, but its English is "Quickly Call"
        ' while those read "One Call 1" to "One Call 6".
        Csetting.LS(0, 169) = "一键通"
        Csetting.LS(1, 169) = "Quickly Call"
        Csetting.LS(2, 169) = "Quickly Call"

        ' ID 170 is skipped between 169 and 171 and is not written by this routine.
        Csetting.LS(0, 171) = "确定"
        ' ID 171 and ID 512 are identical in all three rows. ID 1352 has the same Chinese and
        ' English text but a different Korean word (확인).
        Csetting.LS(1, 171) = "OK"
        Csetting.LS(2, 171) = "알았어"

        Csetting.LS(0, 172) = "退出"
        Csetting.LS(1, 172) = "Exit"
        Csetting.LS(2, 172) = "Exit"

        Csetting.LS(0, 173) = "取消"
        Csetting.LS(1, 173) = "Cancel"
        Csetting.LS(2, 173) = "Cancel"

        Csetting.LS(0, 174) = "端口"
        Csetting.LS(1, 174) = "Com Port"
        Csetting.LS(2, 174) = "Com Port"

        ' 菜单
        Csetting.LS(0, 175) = "结束后离开"
        ' IDs 175 and 176 are menu options. ID 516 carries a near copy of 175: its Chinese text
        ' ends with a period and differs in wording, and its English capitalises each word.
        Csetting.LS(1, 175) = "Exit when finished"
        Csetting.LS(2, 175) = "Exit when finished"

        Csetting.LS(0, 176) = "读取前保存数据"
        Csetting.LS(1, 176) = "Save Data befor Read"
        Csetting.LS(2, 176) = "Save Data befor Read"

        'Digital
        Csetting.LS(0, 177) = "模拟道路"
        Csetting.LS(1, 177) = "SK2"
        Csetting.LS(2, 177) = "SK2"

        Csetting.LS(0, 178) = "DMR设置"
        Csetting.LS(1, 178) = "DMR Setting"
        Csetting.LS(2, 178) = "DMR Setting"


        'Digital Services
        Csetting.LS(0, 179) = "联系人"
        ' IDs 180, 24, 217 and 275 all read 接收组列表 in row 0. Their English alternates between "RX
        ' Group", "Rx Group List" and "Rx Group", and their Korean rows all differ.
        Csetting.LS(1, 179) = "Contact"
        Csetting.LS(2, 179) = "연락처"

        Csetting.LS(0, 180) = "接收组列表"
        Csetting.LS(1, 180) = "RX Group"
        Csetting.LS(2, 180) = "RX Group"

        Csetting.LS(0, 181) = "加密列表"
        Csetting.LS(1, 181) = "Enc List"
        Csetting.LS(2, 181) = "Enc List"

        Csetting.LS(0, 182) = "扫描列表"
        Csetting.LS(1, 182) = "Scan List"
        Csetting.LS(2, 182) = "스캔 목록"

        'Setting
        Csetting.LS(0, 183) = "按键"
        Csetting.LS(1, 183) = "Button"
        Csetting.LS(2, 183) = "버튼"

        '提示音
        Csetting.LS(0, 184) = "提示音"
        Csetting.LS(1, 184) = "Tone"
        Csetting.LS(2, 184) = "Tone"

        'zone information
        Csetting.LS(0, 185) = "区域信息"
        ' ID 185 shares the Chinese 区域信息 with ID 13, but 13 has the shorter English "Zone" and a
        ' different Korean text.
        Csetting.LS(1, 185) = "Zone Information"
        Csetting.LS(2, 185) = "구역 정보"


        'other setting
        Csetting.LS(0, 186) = "结束提示"
        ' IDs 186 to 189 are switch options. ID 187 relates to the key function captions 672 and
        ' 693, which use different wording ("Lamp", "Light Control").
        Csetting.LS(1, 186) = "End prompt"
        Csetting.LS(2, 186) = "End prompt"

        Csetting.LS(0, 187) = "手电筒切换"
        Csetting.LS(1, 187) = "Flashlight switch"
        Csetting.LS(2, 187) = "Flashlight switch"


        Csetting.LS(0, 188) = "按键音切换"
        Csetting.LS(1, 188) = "Key Tone Switch"
        Csetting.LS(2, 188) = "Key Tone Switch"

        Csetting.LS(0, 189) = "DTMF音切换"
        Csetting.LS(1, 189) = "DTMF Tone Switch"
        Csetting.LS(2, 189) = "DTMF Tone Switch"

        Csetting.LS(0, 190) = "短信"
        Csetting.LS(1, 190) = "Message"
        Csetting.LS(2, 190) = "Message"


        ' IDs 190 to 192 cover short message options. ID 190 is identical in all rows to 164 and
        ' 168.
        Csetting.LS(0, 191) = "短消息确认"
        Csetting.LS(1, 191) = "Message Confirmation"
        Csetting.LS(2, 191) = "Message Confirmation"

        Csetting.LS(0, 192) = "短消息格式"
        Csetting.LS(1, 192) = "Message Format"
        Csetting.LS(2, 192) = "Message Format"

        ' IDs 193 to 199 are not written. The numbering resumes at 200 with the digital channel
        ' editor texts.
        Csetting.LS(0, 200) = "数字信道编辑"
        ' IDs 200 to 202 head the channel editor. ID 202 and ID 270 share the Chinese 信道别名, but
        ' 270 uses the shorter English "CH Alias" and a Korean text in row 2.
        Csetting.LS(1, 200) = "Digital Channel Edit"
        Csetting.LS(2, 200) = "Digital Channel Edit"

        Csetting.LS(0, 201) = "信道编号"
        Csetting.LS(1, 201) = "Channel No"
        Csetting.LS(2, 201) = "Channel No"

        Csetting.LS(0, 202) = "信道别名"
        Csetting.LS(1, 202) = "Channel Alias"
        Csetting.LS(2, 202) = "Channel Alias"

        'Digital Channel
        Csetting.LS(0, 203) = "色码"
        ' ID 203 is the long "Color Code" caption. IDs 273 and 280 are identical to each other in
        ' all rows and use the short "CC".
        Csetting.LS(1, 203) = "Color Code"
        Csetting.LS(2, 203) = "Color Code"

        Csetting.LS(0, 204) = "直通双时隙"
        Csetting.LS(1, 204) = "TDMA Direct Mode"
        Csetting.LS(2, 204) = "TDMA Direct Mode"

        ' IDs 205 to 214 are channel flags and options. ID 206 (脱网) also appears inside the
        ' combined key caption at 611.
        Csetting.LS(0, 205) = "只接收"
        Csetting.LS(1, 205) = "RX Only"
        Csetting.LS(2, 205) = "RX 전용"

        Csetting.LS(0, 206) = "脱网"
        Csetting.LS(1, 206) = "Talkaround"
        Csetting.LS(2, 206) = "이야기 나누기"

        Csetting.LS(0, 207) = "时隙"
        Csetting.LS(1, 207) = "Slot"
        Csetting.LS(2, 207) = "슬롯"

        Csetting.LS(0, 208) = "扫描列表"
        Csetting.LS(1, 208) = "Scan List"
        Csetting.LS(2, 208) = "스캔 목록"

        Csetting.LS(0, 209) = "自动开始扫描"
        Csetting.LS(1, 209) = "Auto Start Scan"
        Csetting.LS(2, 209) = "Auto Start Scan"

        Csetting.LS(0, 210) = "主时序优先级"
        Csetting.LS(1, 210) = "Timing Leader"
        Csetting.LS(2, 210) = "Timing Leader"

        Csetting.LS(0, 211) = "单独工作"
        Csetting.LS(1, 211) = "Lone Worker"
        Csetting.LS(2, 211) = "혼자 일하다"

        Csetting.LS(0, 212) = "耳语"
        Csetting.LS(1, 212) = "Whisper"
        Csetting.LS(2, 212) = "Whisper"

        Csetting.LS(0, 213) = "基站漫游"
        Csetting.LS(1, 213) = "Site Link Roaming"
        Csetting.LS(2, 213) = "Site Link Roaming"

        Csetting.LS(0, 214) = "活动基站搜索"
        Csetting.LS(1, 214) = "Active Site Search"
        Csetting.LS(2, 214) = "Active Site Search"

        ' ID 215 and ID 730 hold identical text (接收, Rx, Rx), and so do 227 and 729 for Tx.
        Csetting.LS(0, 215) = "接收"
        Csetting.LS(1, 215) = "Rx"
        Csetting.LS(2, 215) = "Rx"

        ' ID 216 and ID 228 share the English "Frequency(MHz)". Only rows 0 and 2 tell receive
        ' from transmit, so an English screen that shows both needs its own context to separate
        ' them.
        Csetting.LS(0, 216) = "接收频率(兆赫兹)"
        Csetting.LS(1, 216) = "Frequency(MHz)"
        Csetting.LS(2, 216) = "Rx 주파수(MHz)"

        Csetting.LS(0, 217) = "接收组列表"
        Csetting.LS(1, 217) = "Rx Group List"
        Csetting.LS(2, 217) = "RX 그룹 목록"

        Csetting.LS(0, 218) = "紧急呼叫指示"
        Csetting.LS(1, 218) = "Emergency Call Prompt"
        Csetting.LS(2, 218) = "Emergency Call Prompt"

        Csetting.LS(0, 219) = "紧急警报指示"
        Csetting.LS(1, 219) = "Emergency Alarm Prompt"
        Csetting.LS(2, 219) = "Emergency Alarm Prompt"

        Csetting.LS(0, 220) = "紧急警报回复"
        Csetting.LS(1, 220) = "Emergency Alarm Reply"
        Csetting.LS(2, 220) = "Emergency Alarm Reply"

        Csetting.LS(0, 221) = "语音加密"
        Csetting.LS(1, 221) = "Voice Encryption"
        Csetting.LS(2, 221) = "음성 암호화"

        ' Row 2 of this ID starts with a space, and so does row 2 of 306. The space is part of the
        ' stored text.
        Csetting.LS(0, 222) = "加密"
        Csetting.LS(1, 222) = "Encryption"
        Csetting.LS(2, 222) = " 암호화된"

        Csetting.LS(0, 223) = "加密密钥"
        Csetting.LS(1, 223) = "Encryption Key"
        Csetting.LS(2, 223) = "암호화 키"

        Csetting.LS(0, 224) = "偏移(MHz)"
        Csetting.LS(1, 224) = "Offset(MHz)"
        Csetting.LS(2, 224) = "Offset(MHz)"

        ' The English and Korean texts start with two spaces, but the Chinese text does not. The
        ' spaces are part of the stored string, so trimming them changes how the label is laid
        ' out.
        Csetting.LS(0, 225) = "复制>>"
        Csetting.LS(1, 225) = "  Copy>>"
        Csetting.LS(2, 225) = "  Copy>>"

        ' Unlike 225, no row here has leading spaces, and the arrow sits on the left. IDs 369 and
        ' 370 use the same left/right arrow placement for add and remove.
        Csetting.LS(0, 226) = "<<复制"
        Csetting.LS(1, 226) = "<<Copy"
        Csetting.LS(2, 226) = "<<Copy"

        Csetting.LS(0, 227) = "发射"
        Csetting.LS(1, 227) = "Tx"
        Csetting.LS(2, 227) = "Tx"

        Csetting.LS(0, 228) = "发射频率(兆赫兹)"
        Csetting.LS(1, 228) = "Frequency(MHz)"
        Csetting.LS(2, 228) = "Tx 주파수(MHz)"

        ' ID 229 is the transmit admit caption, and its choices are 241 to 243. ID 247 offers
        ' "Follow Admit Criteria" among the values at 247 to 250.
        Csetting.LS(0, 229) = "发射允许条件"
        Csetting.LS(1, 229) = "Tx Admit"
        Csetting.LS(2, 229) = "TX 어딤트"

        Csetting.LS(0, 230) = "发射联系人"
        Csetting.LS(1, 230) = "Tx Contact"
        Csetting.LS(2, 230) = "연락처 발송"

        Csetting.LS(0, 231) = "功率级别"
        Csetting.LS(1, 231) = "Power Level"
        Csetting.LS(2, 231) = "전력 수준"

        ' Tx Addvance
        Csetting.LS(0, 232) = "紧急报警系统"
        ' ID 232 labels the emergency system choice. The emergency system editor captions and
        ' values are at 450 to 466.
        Csetting.LS(1, 232) = "Emergency System"
        Csetting.LS(2, 232) = "Emergency System"

        ' IDs 233 to 237 are the detailed TOT fields. The short TOT captions are at 114 and 115.
        Csetting.LS(0, 233) = "超时禁发"
        Csetting.LS(1, 233) = "Tx Time-out"
        Csetting.LS(2, 233) = "Tx 타임아웃 시간"


        Csetting.LS(0, 234) = "超时禁发时间(秒)"
        Csetting.LS(1, 234) = "TOT(s)"
        Csetting.LS(2, 234) = "TOT(s)"

        Csetting.LS(0, 235) = "超时禁发预告警时间(秒)"
        Csetting.LS(1, 235) = "TOT Pre-Alert Time(s)"
        Csetting.LS(2, 235) = "TOT Pre-Alert Time(s)"

        Csetting.LS(0, 236) = "超时禁发再按键时间(秒)"
        Csetting.LS(1, 236) = "TOT Re-Key Time(s)"
        Csetting.LS(2, 236) = "TOT Re-Key Time(s)"

        Csetting.LS(0, 237) = "超时禁发复位时间(秒)"
        Csetting.LS(1, 237) = "TOT Reset Time(s)"
        Csetting.LS(2, 237) = "TOT 재설정 시간(s)"


        ' ID 238 and ID 239 are identical in all three rows.
        Csetting.LS(0, 238) = "呼入接收过程发射权限"
        Csetting.LS(1, 238) = "In Call Criteria"
        Csetting.LS(2, 238) = "In Call Criteria"

        Csetting.LS(0, 239) = "呼入接收过程发射权限"
        Csetting.LS(1, 239) = "In Call Criteria"
        Csetting.LS(2, 239) = "In Call Criteria"

        Csetting.LS(0, 240) = "个呼确认"
        Csetting.LS(1, 240) = "Private Call Confirmed"
        Csetting.LS(2, 240) = "개별 통화 확인"

        ' IDs 241 to 243 are the three transmit admit choices: always, channel free, and color
        ' code free.
        Csetting.LS(0, 241) = "永远允许"
        Csetting.LS(1, 241) = "Always Allow"
        Csetting.LS(2, 241) = "항상 허용"

        Csetting.LS(0, 242) = "信道空闲"
        Csetting.LS(1, 242) = "Channel Free"
        Csetting.LS(2, 242) = "채널 무료"

        Csetting.LS(0, 243) = "色码空闲"
        Csetting.LS(1, 243) = "Color Code Free"
        Csetting.LS(2, 243) = "Color Code Free"

        ' IDs 244 to 246 give High, Low and None, the reverse of Low, Middle and High at 83 to 85.
        ' These are separate IDs, so reordering one group does not affect the other.
        Csetting.LS(0, 244) = "高"
        Csetting.LS(1, 244) = "High"
        Csetting.LS(2, 244) = "높음"

        Csetting.LS(0, 245) = "低"
        Csetting.LS(1, 245) = "Low"
        Csetting.LS(2, 245) = "낮음"

        Csetting.LS(0, 246) = "无"
        Csetting.LS(1, 246) = "None"
        Csetting.LS(2, 246) = "없음"

        ' IDs 247 to 250 are a separate value list. 248 to 250 read Ineligible, Eligible and
        ' Preferred in row 1.
        Csetting.LS(0, 247) = "跟随发射权限"
        Csetting.LS(1, 247) = "Follow Admit Criteria"
        Csetting.LS(2, 247) = "Follow Admit Criteria"

        Csetting.LS(0, 248) = "不合格的"
        Csetting.LS(1, 248) = "Ineligible"
        Csetting.LS(2, 248) = "Ineligible"


        Csetting.LS(0, 249) = "合格"
        Csetting.LS(1, 249) = "Eligible"
        Csetting.LS(2, 249) = "Eligible"

        Csetting.LS(0, 250) = "首选的"
        Csetting.LS(1, 250) = "Preferred"
        Csetting.LS(2, 250) = "Preferred"

        ' ID 251 is identical in all rows to 182 and 208. ID 252 has the same English as 209 but
        ' shorter Chinese text (自动扫描 against 自动开始扫描).
        Csetting.LS(0, 251) = "扫描列表"
        Csetting.LS(1, 251) = "Scan List"
        Csetting.LS(2, 251) = "스캔 목록"

        Csetting.LS(0, 252) = "自动扫描"
        Csetting.LS(1, 252) = "Auto Start Scan"
        Csetting.LS(2, 252) = "Auto Start Scan"

        ' IDs 253 to 258 cover analog channel fields such as bandwidth, tones and squelch.
        Csetting.LS(0, 253) = "信道间隔"
        Csetting.LS(1, 253) = "Bandwidth"
        Csetting.LS(2, 253) = "Bandwidth"

        Csetting.LS(0, 254) = "亚音"
        Csetting.LS(1, 254) = "CTCSS Tail Elimination(Radians)"
        Csetting.LS(2, 254) = "CTCSS Tail Elimination(Radians)"

        ' ID 255 stores English text in all three rows, including row 0, so a Chinese screen shows
        ' "Dcs Turn Off Code" for it.
        Csetting.LS(0, 255) = "Dcs Turn Off Code"
        Csetting.LS(1, 255) = "Dcs Turn Off Code"
        Csetting.LS(2, 255) = "Dcs Turn Off Code"

        ' IDs 256, 260, 261 and 263 all use the English "Rx CTCSS/CDCSS". Row 0 of 256 has no
        ' space (接收亚音), while 260 and 261 have one (接收 亚音), so their Chinese texts do not compare
        ' equal.
        Csetting.LS(0, 256) = "接收亚音"
        Csetting.LS(1, 256) = "Rx CTCSS/CDCSS"
        Csetting.LS(2, 256) = "Rx CTCSS/CDCSS"

        ' ID 257 and ID 262 both label the squelch type, with different Chinese text. Their
        ' English rows are separate strings spelled differently from each other.
        Csetting.LS(0, 257) = "静噪"
        Csetting.LS(1, 257) = "Squelach Type"
        Csetting.LS(2, 257) = "Squelach Type"

        Csetting.LS(0, 258) = "发射亚音"
        Csetting.LS(1, 258) = "Tx CTCSS/CDCSS"
        Csetting.LS(2, 258) = "Tx CTCSS/CDCSS"

        Csetting.LS(0, 259) = "时隙"
        Csetting.LS(1, 259) = "Slot"
        Csetting.LS(2, 259) = "Slot"

        Csetting.LS(0, 260) = "接收 亚音"
        Csetting.LS(1, 260) = "Rx CTCSS/CDCSS"
        Csetting.LS(2, 260) = "Rx CTCSS/CDCSS"

        Csetting.LS(0, 261) = "接收 亚音"
        Csetting.LS(1, 261) = "Rx CTCSS/CDCSS"
        Csetting.LS(2, 261) = "Rx CTCSS/CDCSS"

        Csetting.LS(0, 262) = "接收静噪模式"
        Csetting.LS(1, 262) = "Squlch Type"
        Csetting.LS(2, 262) = "Squlch Type"

        Csetting.LS(0, 263) = "CTCSS/CDCSS解码"
        Csetting.LS(1, 263) = "Rx CTCSS/CDCSS"
        Csetting.LS(2, 263) = "Rx CTCSS/CDCSS"

        Csetting.LS(0, 264) = "CTCSS/CDCSS编码"
        Csetting.LS(1, 264) = "Tx CTCSS/CDCSS"
        Csetting.LS(2, 264) = "Tx CTCSS/CDCSS"

        Csetting.LS(0, 265) = "亚音频尾音消除(度)"
        Csetting.LS(1, 265) = "CTCSS Tail Revert(Radians)"
        Csetting.LS(2, 265) = "CTCSS 테일 되돌리기"

        ' ID 266 and ID 297 both label an end tone. 297 names CTCSS/DCS in every row, while 266
        ' does not.
        Csetting.LS(0, 266) = "尾音消除"
        Csetting.LS(1, 266) = "End Tone Eliminator"
        Csetting.LS(2, 266) = "End Tone Eliminator"

        ' ID 267 and ID 271 are the short Tx and Rx frequency captions. They carry no unit, unlike
        ' 216 and 228.
        Csetting.LS(0, 267) = "发射频率"
        Csetting.LS(1, 267) = "Tx Freq."
        Csetting.LS(2, 267) = "Tx Freq."

        'Zone information
        Csetting.LS(0, 269) = "序号"
        ' ID 268 is skipped. The zone information captions start at 269.
        Csetting.LS(1, 269) = "No."
        Csetting.LS(2, 269) = "No."

        ' IDs 269 to 281 are the zone information column headers.
        Csetting.LS(0, 270) = "信道别名"
        Csetting.LS(1, 270) = "CH Alias"
        Csetting.LS(2, 270) = "채널 별칭"

        Csetting.LS(0, 271) = "接收频率"
        Csetting.LS(1, 271) = "Rx Freq."
        Csetting.LS(2, 271) = "Rx Freq."

        ' ID 272 uses "Power" while ID 231 uses "Power Level". Their Korean rows differ as well.
        Csetting.LS(0, 272) = "功率"
        Csetting.LS(1, 272) = "Power"
        Csetting.LS(2, 272) = "송신 전력"

        Csetting.LS(0, 273) = "色码"
        Csetting.LS(1, 273) = "CC"
        Csetting.LS(2, 273) = "CC"

        Csetting.LS(0, 274) = "发射联系人"
        Csetting.LS(1, 274) = "Tx Contact"
        Csetting.LS(2, 274) = "연락처 발송"

        Csetting.LS(0, 275) = "接收组列表"
        Csetting.LS(1, 275) = "Rx Group"
        Csetting.LS(2, 275) = "수신 그룹 목록"

        Csetting.LS(0, 276) = "扫描"
        Csetting.LS(1, 276) = "Scan"
        Csetting.LS(2, 276) = "스캔"

        Csetting.LS(0, 277) = "载波"
        Csetting.LS(1, 277) = "Carrier"
        Csetting.LS(2, 277) = "Carrier"

        Csetting.LS(0, 278) = "亚音"
        Csetting.LS(1, 278) = "CTCSS/CDCSS"
        Csetting.LS(2, 278) = "CTCSS/CDCSS"

        ' ID 279 and ID 296 both name the priority channel, 279 as an action and 296 as a label
        ' with a stored trailing space.
        Csetting.LS(0, 279) = "设置或清除优先信道"
        Csetting.LS(1, 279) = "Set/Clear Proirity"
        Csetting.LS(2, 279) = "Set/Clear Proirity"

        Csetting.LS(0, 280) = "色码"
        Csetting.LS(1, 280) = "CC"
        Csetting.LS(2, 280) = "CC"

        Csetting.LS(0, 281) = "亚音匹配"
        Csetting.LS(1, 281) = "Tone Match"
        Csetting.LS(2, 281) = "Tone Match"

        ' IDs 282 and 283 are encryption options. Their rows 1 and 2 are identical English text.
        Csetting.LS(0, 282) = "随机密钥加密"
        Csetting.LS(1, 282) = "Random key encryption"
        Csetting.LS(2, 282) = "Random key encryption"

        Csetting.LS(0, 283) = "多密钥解密"
        Csetting.LS(1, 283) = "Multi-key decryption"
        Csetting.LS(2, 283) = "Multi-key decryption"

        ' IDs 284 and 285 are sync options, one for frequency and one for tones.
        Csetting.LS(0, 284) = "频率同步"
        Csetting.LS(1, 284) = "Frequency Synchronize"
        Csetting.LS(2, 284) = "Frequency Synchronize"

        Csetting.LS(0, 285) = "亚音同步"
        Csetting.LS(1, 285) = "CTCSS/CDCSS Synchronize"
        Csetting.LS(2, 285) = "CTCSS/CDCSS Synchronize"

        ' The English and Korean texts end with a space, while the matching entry at 224 has none.
        ' A caller that compares or concatenates these strings sees that difference.
        Csetting.LS(0, 286) = "偏移(MHz)"
        Csetting.LS(1, 286) = "Offset(MHz) "
        Csetting.LS(2, 286) = "Offset(MHz) "

        ' IDs 287 and 288 give the two offset directions. Row 0 names both ends (RX偏移TX), while
        ' rows 1 and 2 name only one ("Offset TX").
        Csetting.LS(0, 287) = "RX偏移TX"
        Csetting.LS(1, 287) = "Offset TX"
        Csetting.LS(2, 287) = "Offset TX"

        Csetting.LS(0, 288) = "TX偏移RX"
        Csetting.LS(1, 288) = "Offset RX"
        Csetting.LS(2, 288) = "Offset RX"

        Csetting.LS(0, 289) = "数字"
        Csetting.LS(1, 289) = "Digital"
        Csetting.LS(2, 289) = "Digital"

        Csetting.LS(0, 290) = "模拟"
        Csetting.LS(1, 290) = "Analog"
        Csetting.LS(2, 290) = "Analog"

        ' IDs 291 to 293 cover TDMA and mixed receive options. ID 293 relates to the direct mode
        ' caption at 204 and the key function at 673.
        Csetting.LS(0, 291) = "定时前导首选项"
        Csetting.LS(1, 291) = "TDMA Mode"
        Csetting.LS(2, 291) = "TDMA Mode"

        Csetting.LS(0, 292) = "混合接收"
        Csetting.LS(1, 292) = "Mix Receive"
        Csetting.LS(2, 292) = "Mix Receive"

        Csetting.LS(0, 293) = "直通双时隙状态"
        Csetting.LS(1, 293) = "TDMA Direct static"
        Csetting.LS(2, 293) = "TDMA Direct static"

        ' ID 294 and ID 295 label a contact picker and its refresh action.
        Csetting.LS(0, 294) = "可用联系人"
        Csetting.LS(1, 294) = "Available Contacts"
        Csetting.LS(2, 294) = "Available Contacts"

        Csetting.LS(0, 295) = "刷新"
        Csetting.LS(1, 295) = "Update"
        Csetting.LS(2, 295) = "Update"

        ' All three rows end with a space, and it is stored as part of the text.
        Csetting.LS(0, 296) = "优先信道 "
        Csetting.LS(1, 296) = "Proirity Channel "
        Csetting.LS(2, 296) = "Proirity Channel "

        Csetting.LS(0, 297) = "CTCSS/DCS尾音"
        Csetting.LS(1, 297) = "CTCSS/DCS End Tone"
        Csetting.LS(2, 297) = "CTCSS/DCS End Tone"

        ' IDs 298 and 299 are not written. Several of the IDs from 300 on repeat "Available
        ' Channel" as independent entries.
        Csetting.LS(0, 300) = "可用信道"
        ' ID 300 and ID 363 are identical in all three rows. IDs 302 to 304 have the same Chinese
        ' and English text, but keep the English in row 2 instead of the Korean used by 300.
        Csetting.LS(1, 300) = "Available Channel"
        Csetting.LS(2, 300) = "사용 가능한 채널"

        ' ID 301 and ID 351 share the Chinese 成员 and the Korean 채널 회원. Their English differs:
        ' "Memberable Channel" and "Members".
        Csetting.LS(0, 301) = "成员"
        Csetting.LS(1, 301) = "Memberable Channel"
        Csetting.LS(2, 301) = "채널 회원"

        Csetting.LS(0, 302) = "可用信道"
        Csetting.LS(1, 302) = "Available Channel"
        Csetting.LS(2, 302) = "Available Channel"

        Csetting.LS(0, 303) = "可用信道"
        Csetting.LS(1, 303) = "Available Channel"
        Csetting.LS(2, 303) = "Available Channel"

        Csetting.LS(0, 304) = "可用信道"
        Csetting.LS(1, 304) = "Available Channel"
        Csetting.LS(2, 304) = "Available Channel"

        ' IDs 305 to 308 are the zone list captions and its add and delete buttons.
        Csetting.LS(0, 305) = "区域列表别名"
        Csetting.LS(1, 305) = "Zone Alias"
        Csetting.LS(2, 305) = "Zone Alias"

        Csetting.LS(0, 306) = "区域列表"
        Csetting.LS(1, 306) = "Zone List"
        Csetting.LS(2, 306) = " 구역 목록"

        Csetting.LS(0, 307) = "新增"
        Csetting.LS(1, 307) = "Add"
        Csetting.LS(2, 307) = "추가"

        Csetting.LS(0, 308) = "删除"
        Csetting.LS(1, 308) = "Delete"
        Csetting.LS(2, 308) = "삭제"

        ' List
        Csetting.LS(0, 351) = "成员"
        ' IDs 309 to 350 are not assigned anywhere in this module.
        Csetting.LS(1, 351) = "Members"
        Csetting.LS(2, 351) = "채널 회원"

        ' IDs 352 to 355 cover the priority channels. 353 and 355 share rows 0 and 2 but differ in
        ' row 1, where 355 is the shorter "Priority 2".
        Csetting.LS(0, 352) = "优先信道1"
        Csetting.LS(1, 352) = "Priority channnel 1"
        Csetting.LS(2, 352) = "우선 순위 채널 1"

        Csetting.LS(0, 353) = "优先信道2"
        Csetting.LS(1, 353) = "Priority channnel 2"
        Csetting.LS(2, 353) = "우선 순위 채널 2"


        Csetting.LS(0, 354) = "优先信道参数"
        Csetting.LS(1, 354) = "Priority Channnel Setting"
        Csetting.LS(2, 354) = "우선 순위 설정"

        Csetting.LS(0, 355) = "优先信道2"
        Csetting.LS(1, 355) = "Priority 2"
        Csetting.LS(2, 355) = "우선 순위 채널 2"

        ' IDs 356 to 362 are scan list settings, with unit hints on the two time fields.
        Csetting.LS(0, 356) = "信道"
        Csetting.LS(1, 356) = "Channel"
        Csetting.LS(2, 356) = "채널"

        Csetting.LS(0, 357) = "回复信道"
        Csetting.LS(1, 357) = "Revert Channel"
        Csetting.LS(2, 357) = "응답 채널"

        Csetting.LS(0, 358) = "指定信道"
        Csetting.LS(1, 358) = "Designated Channel"
        Csetting.LS(2, 358) = "채널을 지정합니다"

        Csetting.LS(0, 359) = "停留时间(秒)"
        Csetting.LS(1, 359) = "Hang Time(s)"
        Csetting.LS(2, 359) = "체류 시간(s)"

        Csetting.LS(0, 360) = "回扫时间(秒)"
        Csetting.LS(1, 360) = "Retry Time(s)"
        Csetting.LS(2, 360) = "Retry Time(s)"

        Csetting.LS(0, 361) = "当前信道"
        Csetting.LS(1, 361) = "Selected"
        Csetting.LS(2, 361) = "현재채널"

        Csetting.LS(0, 362) = "最后活动信道"
        Csetting.LS(1, 362) = "Last Active Channel"
        Csetting.LS(2, 362) = "마지막 활성 채널"

        Csetting.LS(0, 363) = "可用信道"
        Csetting.LS(1, 363) = "Available Channel"
        Csetting.LS(2, 363) = "사용 가능한 채널"

        ' IDs 364 to 366 are further scan list options. Row 1 of 365 has two spaces between its
        ' words, while 626 has one.
        Csetting.LS(0, 364) = "回讲"
        Csetting.LS(1, 364) = "Talk Back"
        Csetting.LS(2, 364) = "대답"

        Csetting.LS(0, 365) = "闲杂信道删除"
        Csetting.LS(1, 365) = "Nuisance  Delete"
        Csetting.LS(2, 365) = "Nuisance  Delete"

        Csetting.LS(0, 366) = "扫描指示灯"
        Csetting.LS(1, 366) = "Scan LED"
        Csetting.LS(2, 366) = "스캔 표시등"

        ' Enable
        Csetting.LS(0, 367) = "开启"
        ' Row 0 here, 开启, is the same as IDs 158 and 909, but the English rows read "Enable", "ON"
        ' and "Open" respectively.
        Csetting.LS(1, 367) = "Enable"
        Csetting.LS(2, 367) = "Enable"

        ' ID 368 is the list alias caption. Its Korean row is 별칭, the same word that begins row 2
        ' of 390.
        Csetting.LS(0, 368) = "列表别名"
        Csetting.LS(1, 368) = "Alias"
        Csetting.LS(2, 368) = "별칭"

        'ADD
        Csetting.LS(0, 369) = "<<添加"
        ' ID 369 and ID 370 are the add and remove buttons. The arrows point in opposite
        ' directions, and every row keeps the arrow characters.
        Csetting.LS(1, 369) = "<<Add"
        Csetting.LS(2, 369) = "<<추가"

        Csetting.LS(0, 370) = "移除>>"
        Csetting.LS(1, 370) = "Remove>>"
        Csetting.LS(2, 370) = "삭제>>"


        '编程 - 联系人
        Csetting.LS(0, 380) = "联系人别名"
        ' IDs 371 to 379 are not assigned. This group covers 380 to 386.
        Csetting.LS(1, 380) = "Contact Alias"
        Csetting.LS(2, 380) = "통화 별칭"

        ' IDs 380 to 386 form the contact editor. ID 381 uses the Chinese 联系人ID but the English
        ' "Call ID".
        Csetting.LS(0, 381) = "联系人ID"
        Csetting.LS(1, 381) = "Call ID"
        Csetting.LS(2, 381) = "통화 ID"

        Csetting.LS(0, 382) = "呼叫类型"
        Csetting.LS(1, 382) = "Call Type"
        Csetting.LS(2, 382) = "호출 유형"

        Csetting.LS(0, 383) = "单呼"
        Csetting.LS(1, 383) = "Private Call"
        Csetting.LS(2, 383) = "Private Call"

        Csetting.LS(0, 384) = "组呼"
        Csetting.LS(1, 384) = "Group Call"
        Csetting.LS(2, 384) = "그룹 호출"

        Csetting.LS(0, 385) = "全呼"
        Csetting.LS(1, 385) = "All Call"
        Csetting.LS(2, 385) = "All Call"

        ' ID 386 is the option for removing receive group lists that have no members. Its rows 1
        ' and 2 are identical English text.
        Csetting.LS(0, 386) = "无成员删除列表"
        Csetting.LS(1, 386) = "Empty member delete Rx Group List"
        Csetting.LS(2, 386) = "Empty member delete Rx Group List"


        ' This block is grouped by language instead of by ID. The effect is the same as the other
        ' blocks, because each (row, ID) pair for 390 to 395 is written exactly once.
        Csetting.LS(0, 390) = "别名"
        ' ID 395 is identical in all three rows to IDs 22 and 221.
        Csetting.LS(0, 391) = "密钥长度"
        Csetting.LS(0, 392) = "算法"
        Csetting.LS(0, 393) = "密钥值"
        Csetting.LS(0, 394) = "密钥ID"
        Csetting.LS(0, 395) = "语音加密"

        Csetting.LS(1, 390) = "Key Alias"
        Csetting.LS(1, 391) = "Key Length"
        Csetting.LS(1, 392) = "Algorithm"
        Csetting.LS(1, 393) = "Key Value"
        Csetting.LS(1, 394) = "Key ID"
        Csetting.LS(1, 395) = "Voice Encryption"

        Csetting.LS(2, 390) = "키 별칭"
        Csetting.LS(2, 391) = "키 길이"
        Csetting.LS(2, 392) = "알고리즘"
        Csetting.LS(2, 393) = "키 값"
        Csetting.LS(2, 394) = "키 ID"
        Csetting.LS(2, 395) = "음성 암호화"

        'Loading
        Csetting.LS(0, 399) = "连接中"
        ' IDs 396 to 398 and 400 are not written.
        Csetting.LS(1, 399) = "Connecting"
        ' Row 2 of 399 holds row 0's Chinese text with a trailing period, so a Korean screen shows
        ' Chinese here. ID 538 has the same Chinese but keeps the English in row 2.
        Csetting.LS(2, 399) = "连接中."

        '写频选项
        Csetting.LS(0, 401) = "本机ID号"
        ' Like 390 to 395, IDs 401 to 412 are written one language row at a time. When adding an
        ' ID here, all three rows need a line, or the missing row keeps its earlier value.
        Csetting.LS(0, 402) = "组呼保持时间(毫秒)"
        ' Row 0 of 402 to 406 copies the Chinese text of IDs 51, 54, 55, 52 and 53, in that order.
        ' Changing one of those earlier texts does not update its copy here.
        Csetting.LS(0, 403) = "个呼保持时间(毫秒)"
        Csetting.LS(0, 404) = "优先信道保持时间(毫秒)"
        Csetting.LS(0, 405) = "远程监听持续时间(秒)"
        Csetting.LS(0, 406) = "遥毙解码源ID"

        ' 407 to 411 are the decode captions of 56 to 60 with 解码 removed from the end. ID 412 is
        ' the group caption over them.
        Csetting.LS(0, 407) = "遥晕激活"
        Csetting.LS(0, 408) = "呼叫提示"
        Csetting.LS(0, 409) = "远程监听"
        Csetting.LS(0, 410) = "遥毙"
        Csetting.LS(0, 411) = "对讲机检查"
        Csetting.LS(0, 412) = "数字解码"

        ' Row 1 of 402 equals row 1 of 51, but 403 to 406 use different English from 54, 55, 52
        ' and 53. One example is "Radio Kill Decode ID" against "Kill Decode Source ID".
        Csetting.LS(1, 401) = "Radio ID"
        Csetting.LS(1, 402) = "Group Call Hang Time(ms)"
        Csetting.LS(1, 403) = "Single Call Hang Time(ms)"
        Csetting.LS(1, 404) = "Call Confirm Waiting Time(ms)"
        Csetting.LS(1, 405) = "Remote Monitor Duration Time(s)"
        Csetting.LS(1, 406) = "Radio Kill Decode ID"

        Csetting.LS(1, 407) = "Radio Active"
        Csetting.LS(1, 408) = "Call Alert"
        Csetting.LS(1, 409) = "Remote Monitor"
        Csetting.LS(1, 410) = "Radio Kill"
        Csetting.LS(1, 411) = "Radio Check"
        Csetting.LS(1, 412) = "Digital Decode"

        ' Row 2 of 402, 403 and 404 writes units in square brackets ("[ms]"), and 405 writes
        ' "[S]". Rows 0 and 1 use parentheses, so the Korean captions look different from the
        ' others.
        Csetting.LS(2, 401) = "무전기 ID"
        Csetting.LS(2, 402) = "그룹 통화 일시 중지 시간[ms]"
        Csetting.LS(2, 403) = "개인 통화 일시 중지 시간[ms]"
        Csetting.LS(2, 404) = "Call Confirm Waiting Time[ms]"
        Csetting.LS(2, 405) = "Remoto Monitor Duration Time[S]"
        Csetting.LS(2, 406) = "Radio Kill Decode ID"

        Csetting.LS(2, 407) = "원격 활성화"
        Csetting.LS(2, 408) = "호출 프롬프트"
        Csetting.LS(2, 409) = "원격감청"
        Csetting.LS(2, 410) = "원격비활성화"
        Csetting.LS(2, 411) = "Radio Check"
        Csetting.LS(2, 412) = "디지털 디코딩"


        ' IDs 413 to 415 close the write option group. 414 combines the captions of 110 and 111.
        Csetting.LS(0, 413) = "头帧"
        Csetting.LS(1, 413) = "Head Frame"
        Csetting.LS(2, 413) = "Head Frame"

        Csetting.LS(0, 414) = "遥晕激活/遥毙"
        Csetting.LS(1, 414) = "Radio Active/Kill"
        Csetting.LS(2, 414) = "Radio Active/Kill"

        Csetting.LS(0, 415) = "本机别名"
        Csetting.LS(1, 415) = "Radio Name"
        Csetting.LS(2, 415) = "Radio Name"

        ' IDs 416 to 429 and 431 are not written by this routine.
        Csetting.LS(0, 430) = "时间同步"
        ' ID 430 shares the Chinese and Korean text of ID 147. Only the English differs: "Time
        ' Synchronization" here and "Clock Synchronization" there.
        Csetting.LS(1, 430) = "Time Synchronization"
        Csetting.LS(2, 430) = "클록 동기화"

        ' ID 432 is the all-forms counterpart to ID 46.
        Csetting.LS(0, 432) = "关闭所有页面"
        Csetting.LS(1, 432) = "Close All Form"
        Csetting.LS(2, 432) = "모든 양식을 닫습니다"

        ' Others
        Csetting.LS(0, 450) = "报警系统别名"
        ' IDs 433 to 449 are not assigned. This group runs from 450 to 466.
        Csetting.LS(1, 450) = "Emergency System Alias"
        Csetting.LS(2, 450) = "Emergency System Alias"

        ' IDs 451 to 457 are the emergency system fields. ID 452 reuses the English "Revert
        ' Channel" of 357, with different Chinese and Korean text.
        Csetting.LS(0, 451) = "报警类型"
        Csetting.LS(1, 451) = "Emergency Type"
        Csetting.LS(2, 451) = "Emergency Type"

        Csetting.LS(0, 452) = "报警跳转信道"
        Csetting.LS(1, 452) = "Revert Channel"
        Csetting.LS(2, 452) = "Revert Channel"

        Csetting.LS(0, 453) = "报警模式"
        Csetting.LS(1, 453) = "Emergency Mode"
        Csetting.LS(2, 453) = "Emergency Mode"

        Csetting.LS(0, 454) = "礼貌发射次数"
        Csetting.LS(1, 454) = "Polite Retries"
        Csetting.LS(2, 454) = "Polite Retries"

        Csetting.LS(0, 455) = "不礼貌发射次数"
        Csetting.LS(1, 455) = "Impolite Retries"
        Csetting.LS(2, 455) = "Impolite Retries"

        Csetting.LS(0, 456) = "热麦克持续时间(秒)"
        Csetting.LS(1, 456) = "Hot Mic Duration(s)"
        Csetting.LS(2, 456) = "Hot Mic Duration(s)"

        Csetting.LS(0, 457) = "接收持续时间(秒)"
        Csetting.LS(1, 457) = "Tx Interval Duration(s)"
        Csetting.LS(2, 457) = "Tx Interval Duration(s)"

        ' Row 0 here, 无, matches IDs 246, 600 and 1900, but row 1 reads "Disable" where those read
        ' "None".
        Csetting.LS(0, 458) = "无"
        Csetting.LS(1, 458) = "Disable"
        Csetting.LS(2, 458) = "Disable"

        ' IDs 459 to 462 and 463 to 465 are two value lists for the emergency fields. Their rows 1
        ' and 2 are identical English text.
        Csetting.LS(0, 459) = "仅鸣笛"
        Csetting.LS(1, 459) = "Siren Only"
        Csetting.LS(2, 459) = "Siren Only"

        Csetting.LS(0, 460) = "正常"
        Csetting.LS(1, 460) = "Regular"
        Csetting.LS(2, 460) = "Regular"

        Csetting.LS(0, 461) = "秘密"
        Csetting.LS(1, 461) = "Silent"
        Csetting.LS(2, 461) = "Silent"

        Csetting.LS(0, 462) = "秘密有语言"
        Csetting.LS(1, 462) = "Silent With Voice"
        Csetting.LS(2, 462) = "Silent With Voice"

        Csetting.LS(0, 463) = "警报"
        Csetting.LS(1, 463) = "Alarm"
        Csetting.LS(2, 463) = "Alarm"

        Csetting.LS(0, 464) = "警报呼叫"
        Csetting.LS(1, 464) = "Alarm With Call"
        Csetting.LS(2, 464) = "Alarm With Call"

        Csetting.LS(0, 465) = "警报和跟随语音"
        Csetting.LS(1, 465) = "Alarm With Voice To Follow"
        Csetting.LS(2, 465) = "Alarm With Voice To Follow"

        ' ID 466 is identical in all three rows to ID 25.
        Csetting.LS(0, 466) = "数字告警"
        Csetting.LS(1, 466) = "Digital Emergency"
        Csetting.LS(2, 466) = "Digital Emergency"

        ' IDs 467 to 485 are not assigned. The numbering jumps from 466 to 486.
        Csetting.LS(0, 486) = "随录"
        ' IDs 486 to 488 are report option values. Their rows 1 and 2 are the same English
        ' strings.
        Csetting.LS(1, 486) = "instantly"
        Csetting.LS(2, 486) = "instantly"

        Csetting.LS(0, 487) = "上报定时"
        Csetting.LS(1, 487) = "Report Timing"
        Csetting.LS(2, 487) = "Report Timing"

        Csetting.LS(0, 488) = "上报随路"
        Csetting.LS(1, 488) = "Report Road"
        Csetting.LS(2, 488) = "Report Road"

        ' ID 489 carries its unit hint as "(秒)" in row 0 and "(sec)" in row 1, unlike the "(s)"
        ' used elsewhere.
        Csetting.LS(0, 489) = "长按关机时间(秒)"
        Csetting.LS(1, 489) = "Long Press To Power Off(sec)"
        Csetting.LS(2, 489) = "Long Press To Power Off(sec)"

        ' IDs 490 and 491 label sensitivity and its high setting.
        Csetting.LS(0, 490) = "灵敏度"
        Csetting.LS(1, 490) = "Sensitivity"
        Csetting.LS(2, 490) = "Sensitivity"

        Csetting.LS(0, 491) = "高灵敏度"
        Csetting.LS(1, 491) = "High Sensitivity"
        Csetting.LS(2, 491) = "High Sensitivity"


        ' IDs 492 and 493 are a two-value choice: Basic and Enhance.
        Csetting.LS(0, 492) = "基本"
        Csetting.LS(1, 492) = "Basic"
        Csetting.LS(2, 492) = "Basic"

        Csetting.LS(0, 493) = "增强"
        Csetting.LS(1, 493) = "Enhance"
        Csetting.LS(2, 493) = "Enhance"

        ' IDs 494 to 496 share row 0 texts with 105, 106 and 107, except for 496, which is written
        ' 模拟+数字. Their English rows are longer.
        Csetting.LS(0, 494) = "模拟"
        Csetting.LS(1, 494) = "Analog Mode Only"
        Csetting.LS(2, 494) = "Analog Mode Only"

        Csetting.LS(0, 495) = "数字"
        Csetting.LS(1, 495) = "Digital Mode Only"
        Csetting.LS(2, 495) = "Digital Mode Only"

        Csetting.LS(0, 496) = "模拟+数字"
        Csetting.LS(1, 496) = "A/D Mode Both"
        Csetting.LS(2, 496) = "A/D Mode Both"

        ' ID 497 is the caption over the mode values at 494 to 496.
        Csetting.LS(0, 497) = "信道模式"
        Csetting.LS(1, 497) = "Channel Mode"
        Csetting.LS(2, 497) = "Channel Mode"

        ' ID 498 is not assigned. 499 is the last ID written directly in Lang_init; the helper
        ' routines below fill everything from 500 up.
        Csetting.LS(0, 499) = "数字麦克风自动增益"
        Csetting.LS(1, 499) = "Digital Mic Auto Gain"
        Csetting.LS(2, 499) = "Digital Mic Auto Gain"

        ' The helpers fill ranges that do not overlap: 500 to 552, 600 to 694, 700 to 748, 901 to
        ' 909 and a few from 1352 to 1900. Their order here does not matter. What matters is that they run after LS
        ' exists at full size, which holds because they are reached only after the writes above
        ' succeed.
        Lang_message()
        Lang_key()
        Lang_GPS()
        Lang901()
        ' Lang1800 writes the highest index. If the second bound of LS were 1000, Lang901 would
        ' finish and Lang1800 would throw at its first line, 1352. If the bound were 1899, it
        ' would write 1352 to 1823 and throw only at 1900.
        Lang1800()
    End Sub

    ''' <summary>
    ''' Dialog titles, prompts and result messages, IDs 500 to 552. ID 544 is not written.
    ''' </summary>
    Sub Lang_message()
        ' ID 500 is the dialog title text. The buttons follow at 512 to 515, and 512 is identical
        ' in all rows to 171.
        Csetting.LS(0, 500) = "提示"
        Csetting.LS(1, 500) = "Remind"
        Csetting.LS(2, 500) = "힌트"

        ' IDs 501 to 503 are duplicate-entry messages. Row 0 ends with a full-width exclamation
        ' mark, and the English rows with an ASCII one.
        Csetting.LS(0, 501) = "密钥ID已存在！"
        Csetting.LS(1, 501) = "Key ID Already Exists!"
        Csetting.LS(2, 501) = "Key ID Already Exists!"

        Csetting.LS(0, 502) = "别名重复！"
        Csetting.LS(1, 502) = "Alias already exists!"
        Csetting.LS(2, 502) = "별칭이 중복되다!"

        Csetting.LS(0, 503) = "联系人ID重复！"
        Csetting.LS(1, 503) = "Call ID Already Exists!"
        Csetting.LS(2, 503) = "연락처 ID 중복!"

        ' IDs 504 to 507 report read and write results. They come in success/failure pairs, read
        ' first and then write.
        Csetting.LS(0, 504) = "数据读取成功！"
        Csetting.LS(1, 504) = "Read data successful"
        Csetting.LS(2, 504) = "데이터 읽기에 성공했습니다"

        Csetting.LS(0, 505) = "数据读取失败！"
        Csetting.LS(1, 505) = "Read data failure"
        Csetting.LS(2, 505) = "데이터를 읽지 못했습니다"

        Csetting.LS(0, 506) = "数据写入成功！"
        Csetting.LS(1, 506) = "Write data successful"
        Csetting.LS(2, 506) = "데이터 쓰기 성공"

        Csetting.LS(0, 507) = "数据写入失败！"
        Csetting.LS(1, 507) = "Write data failure"
        Csetting.LS(2, 507) = "데이터 쓰기 실패"

        ' IDs 508 and 509 are the short communication errors. Longer versions are at 529, 535 and
        ' 537.
        Csetting.LS(0, 508) = "通讯失败！"
        Csetting.LS(1, 508) = "Communication failure!"
        Csetting.LS(2, 508) = "통신 실패"

        Csetting.LS(0, 509) = "端口被占用"
        Csetting.LS(1, 509) = "Comport Occupied"
        Csetting.LS(2, 509) = "포트가 사용 중입니다"

        ' ID 510 is the only question in this group. A caller shows it with buttons such as 513 to
        ' 515.
        Csetting.LS(0, 510) = "是否保存当前设置?"
        Csetting.LS(1, 510) = "Whether to save the current settings?"
        Csetting.LS(2, 510) = "Whether to save the current settings?"

        ' ID 511 and ID 532 both report a file problem, and 533 reports a data problem. They are
        ' separate texts for separate cases.
        Csetting.LS(0, 511) = "文件格式错误或损坏！"
        Csetting.LS(1, 511) = "File format error or corruption."
        Csetting.LS(2, 511) = "파일 형식이 잘못되었거나 손상되었습니다n."

        Csetting.LS(0, 512) = "确定"
        Csetting.LS(1, 512) = "OK"
        Csetting.LS(2, 512) = "알았어"

        ' IDs 513 to 515 are the plain Yes, No and Cancel texts. Lang1800 holds versions with an
        ' ampersand before the access letter at 1811 to 1813, in the order No, Yes, Cancel.
        Csetting.LS(0, 513) = "是"
        Csetting.LS(1, 513) = "Yes"
        Csetting.LS(2, 513) = "예"

        Csetting.LS(0, 514) = "否"
        Csetting.LS(1, 514) = "No"
        Csetting.LS(2, 514) = "아니요"

        Csetting.LS(0, 515) = "取消"
        Csetting.LS(1, 515) = "Cancel"
        Csetting.LS(2, 515) = "취소"

        ' ID 516 is a near copy of ID 175 with different wording in every row.
        Csetting.LS(0, 516) = "完成后离开."
        Csetting.LS(1, 516) = "Exit When Finished"
        Csetting.LS(2, 516) = "완료후면오프오프"

        ' IDs 517 and 518 are two guard messages about the last group call contact. 518 names the
        ' receive group lists.
        Csetting.LS(0, 517) = "最后一个组呼不允许修改."
        Csetting.LS(1, 517) = "The last Group call contact cannot be changed."
        Csetting.LS(2, 517) = "The last Group call contact cannot be changed."

        Csetting.LS(0, 518) = "最后一个在接收组列表中的组呼联系人不允许修改."
        Csetting.LS(1, 518) = "The last Group call contact in Rx Group Lists cannot be changed."
        Csetting.LS(2, 518) = "The last Group call contact in Rx Group Lists cannot be changed."

        ' ID 519 is the new-file message. The open-file results are at 532 and 534.
        Csetting.LS(0, 519) = "开启新档成功."
        Csetting.LS(1, 519) = "Open New File successfully."
        Csetting.LS(2, 519) = "새 파일을 성공적으로 열었습니다."

        ' ID 520 confirms the clock sync started from the captions at 147 and 430.
        Csetting.LS(0, 520) = "时钟已对时"
        Csetting.LS(1, 520) = "The clock has been synchronized."
        Csetting.LS(2, 520) = "시계가 이미 동기화되었다."

        ' ID 521 and ID 531 are the save failure and save success messages. Their rows 1 and 2 are
        ' identical English.
        Csetting.LS(0, 521) = "存档失败"
        Csetting.LS(1, 521) = "Save Failed!"
        Csetting.LS(2, 521) = "Save Failed!"

        ' IDs 522 and 523 belong to the password prompt. ID 552 is the read counterpart of 523,
        ' with the same Chinese prefix.
        Csetting.LS(0, 522) = "设置密码按Enter"
        Csetting.LS(1, 522) = "Enter to set the password"
        Csetting.LS(2, 522) = "Enter to set the password"

        Csetting.LS(0, 523) = "密码输入错误,取消写入数据"
        Csetting.LS(1, 523) = "Incorrect password input cancels writing data."
        Csetting.LS(2, 523) = "Incorrect password input cancels writing data."

        ' IDs 524, 525 and 528 are the product mismatch messages for read, write and upgrade. 542,
        ' 543, 549 and 550 give narrower mismatch reasons.
        Csetting.LS(0, 524) = "产品不符无法读取"
        Csetting.LS(1, 524) = "Product mismatch cannot be read."
        Csetting.LS(2, 524) = "Product mismatch cannot be read."

        Csetting.LS(0, 525) = "产品不符无法写入"
        Csetting.LS(1, 525) = "Product mismatch cannot be write."
        Csetting.LS(2, 525) = "Product mismatch cannot be write."

        ' ID 528 is written before 526 and 527. Only the index decides where a text lands, so its
        ' position in the source has no effect.
        Csetting.LS(0, 528) = "产品不符无法升级"
        Csetting.LS(1, 528) = "Product mismatch cannot be upgrade."
        Csetting.LS(2, 528) = "Product mismatch cannot be upgrade."

        ' IDs 526 and 527 are the upgrade outcomes, written after 528 but landing in their own
        ' slots.
        Csetting.LS(0, 526) = "升级完成"
        Csetting.LS(1, 526) = "Upgrade complete"
        Csetting.LS(2, 526) = "Upgrade complete"

        Csetting.LS(0, 527) = "升级失败"
        Csetting.LS(1, 527) = "Upgrade failed."
        Csetting.LS(2, 527) = "Upgrade failed."

        ' Rows 1 and 2 of 529 are identical and include several spaces after the first sentence.
        ' They open the note with an ASCII parenthesis and close it with a full-width one, so an
        ' exact text comparison must copy every character.
        Csetting.LS(0, 529) = "通讯连接失败. 检查机器和端口"
        Csetting.LS(1, 529) = "Communication failure.   (Check machine and comm port）"
        Csetting.LS(2, 529) = "Communication failure.   (Check machine and comm port）"

        Csetting.LS(0, 530) = "升级失败:通讯连接失败"
        Csetting.LS(1, 530) = "Upgrade failed:Communication connection failed."
        Csetting.LS(2, 530) = "Upgrade failed:Communication connection failed."

        Csetting.LS(0, 531) = "存档成功"
        Csetting.LS(1, 531) = "Save successfully."
        Csetting.LS(2, 531) = "Save successfully."

        Csetting.LS(0, 532) = "档案开启失败"
        Csetting.LS(1, 532) = "File opening failed."
        Csetting.LS(2, 532) = "File opening failed."

        Csetting.LS(0, 533) = "数据异常"
        Csetting.LS(1, 533) = "Data exception!"
        Csetting.LS(2, 533) = "Data exception!"

        Csetting.LS(0, 534) = "档案开启成功"
        Csetting.LS(1, 534) = "Open file succeeded"
        Csetting.LS(2, 534) = "Open file succeeded"

        ' Row 2 of 535 ends with a space that row 1 does not have, so the two English-looking
        ' strings do not compare equal.
        Csetting.LS(0, 535) = "请检查端口是否被占用或未连接."
        Csetting.LS(1, 535) = "Please check whether the Comm port is occupied or not connected."
        Csetting.LS(2, 535) = "Please check whether the Comm port is occupied or not connected. "

        Csetting.LS(0, 536) = "请选择升级档案"
        Csetting.LS(1, 536) = "Please select an upgrade file."
        Csetting.LS(2, 536) = "Please select an upgrade file."

        Csetting.LS(0, 537) = "通讯连接失败!"
        Csetting.LS(1, 537) = "Communication connection failed."
        Csetting.LS(2, 537) = "Communication connection failed."

        ' ID 538 shares its Chinese text with 399, but keeps the English "Connecting" in row 2.
        Csetting.LS(0, 538) = "连接中"
        Csetting.LS(1, 538) = "Connecting"
        Csetting.LS(2, 538) = "Connecting"

        Csetting.LS(0, 539) = "升级中.."
        Csetting.LS(1, 539) = "Upgrading.."
        Csetting.LS(2, 539) = "Upgrading.."

        ' IDs 539 to 541 are upgrade progress and port prompts. 540 is the cancelled case and 541
        ' the request to set the port.
        Csetting.LS(0, 540) = "升级取消 & 端口设置无效"
        Csetting.LS(1, 540) = "The upgrade was cancelled because the comm port was not set."
        Csetting.LS(2, 540) = "The upgrade was cancelled because the comm port was not set."

        Csetting.LS(0, 541) = "请先设置端口."
        Csetting.LS(1, 541) = "Please set the comm port first."
        Csetting.LS(2, 541) = "Please set the comm port first."

        Csetting.LS(0, 542) = "机型或频段不符."
        Csetting.LS(1, 542) = "Model or frequency band mismatch."
        Csetting.LS(2, 542) = "Model or frequency band mismatch."

        Csetting.LS(0, 543) = "频段不符."
        Csetting.LS(1, 543) = "Frequency Band Mismatch."
        Csetting.LS(2, 543) = "Frequency Band Mismatch."

        ' IDs 545 and 548 are the write and read cancel messages.
        Csetting.LS(0, 545) = "取消数据写入"
        Csetting.LS(1, 545) = "Cancel writing data."
        Csetting.LS(2, 545) = "Cancel writing data."

        ' ID 546 and ID 547 report empty zone and receive group lists.
        Csetting.LS(0, 546) = "区域列表缺少成员"
        Csetting.LS(1, 546) = "The zone list is missing members."
        Csetting.LS(2, 546) = "The zone list is missing members."

        Csetting.LS(0, 547) = "接收组列表缺少成员"
        Csetting.LS(1, 547) = "The Rx Group list is missing members."
        Csetting.LS(2, 547) = "The Rx Group list is missing members."

        Csetting.LS(0, 548) = "取消读取数据"
        Csetting.LS(1, 548) = "Cancel reading data."
        Csetting.LS(2, 548) = "Cancel reading data."

        Csetting.LS(0, 549) = "机型错误!"
        Csetting.LS(1, 549) = "Wrong model."
        Csetting.LS(2, 549) = "Wrong model."

        Csetting.LS(0, 550) = "固件错误!"
        Csetting.LS(1, 550) = "Wrong firmware."
        Csetting.LS(2, 550) = "Wrong firmware."


        ' ID 551 reports the missing help file. The help caption itself is ID 7.
        Csetting.LS(0, 551) = "帮助文件未找到!"
        Csetting.LS(1, 551) = "Help file not found."
        Csetting.LS(2, 551) = "Help file not found."

        ' ID 552 is the last ID in this routine, so Lang_message writes IDs 500 to 552 with 544
        ' left out.
        Csetting.LS(0, 552) = "密码输入错误,取消读取数据"
        Csetting.LS(1, 552) = "Incorrect password input cancels reading data."
        Csetting.LS(2, 552) = "Incorrect password input cancels reading data."
    End Sub

    ''' <summary>
    ''' Names of the functions a button can be set to, IDs 600 to 694. They are written out of
    ''' numeric order. IDs 602 to 606, 608, 609, 616 to 621, 623, 627 to 660 and 683 are not
    ''' assigned. Because the blocks are unsorted, search for an ID before adding it. A second write
    ''' to the same index silently replaces the earlier text, since the last assignment wins.
    ''' </summary>
    Sub Lang_key()
        ' ID 600 is the none entry, identical in all rows to 246 and 1900. ID 601 follows it.
        Csetting.LS(0, 600) = "无"
        Csetting.LS(1, 600) = "None"
        Csetting.LS(2, 600) = "없음"

        Csetting.LS(0, 601) = "区域切换"
        Csetting.LS(1, 601) = "Zone Selection"
        Csetting.LS(2, 601) = "Zone Selection"

        ' The lines from 625 through 622 jump around the range. The resulting table is the same as
        ' if they were written in ascending order.
        Csetting.LS(0, 625) = "扫描开/关"
        Csetting.LS(1, 625) = "Scan On/Off"
        Csetting.LS(2, 625) = "Scan On/Off"

        ' ID 614 sits between 610 and 615 in value but is written before them. Only the index
        ' decides where it lands.
        Csetting.LS(0, 614) = "功率高/低选择"
        Csetting.LS(1, 614) = "Power Adjust"
        Csetting.LS(2, 614) = "Power Adjust"

        Csetting.LS(0, 624) = "监听"
        Csetting.LS(1, 624) = "Monitor"
        Csetting.LS(2, 624) = "Monitor"

        Csetting.LS(0, 610) = "电池电量播报"
        Csetting.LS(1, 610) = "Battery Indicator"
        Csetting.LS(2, 610) = "Battery Indicator"

        ' ID 615 and ID 87 both concern squelch. 615 uses the short English "SQL Level".
        Csetting.LS(0, 615) = "严格/正常静噪"
        Csetting.LS(1, 615) = "SQL Level"
        Csetting.LS(2, 615) = "SQL Level"

        ' ID 626 has the same English as ID 365 apart from spacing, while their Chinese texts
        ' differ.
        Csetting.LS(0, 626) = "无用信道(临时)删除"
        Csetting.LS(1, 626) = "Nuisance Delete"
        Csetting.LS(2, 626) = "Nuisance Delete"

        ' ID 611 contains the Chinese of 206 after a slash, and its English adds "Repeater/"
        ' before "Talkaround".
        Csetting.LS(0, 611) = "中继/脱网"
        Csetting.LS(1, 611) = "Repeater/Talkaround"
        Csetting.LS(2, 611) = "Repeater/Talkaround"

        ' ID 607 is the key function counterpart of ID 100. Its English reads "Alert Tones On/Off"
        ' instead of "Disable All Tones".
        Csetting.LS(0, 607) = "所有提示音 开/关"
        Csetting.LS(1, 607) = "Alert Tones On/Off"
        Csetting.LS(2, 607) = "Alert Tones On/Off"

        ' ID 613 is written before 612. Together they form an on/off pair, and their order in the
        ' source has no effect.
        Csetting.LS(0, 613) = "紧急报警开启"
        Csetting.LS(1, 613) = "Emergency On"
        Csetting.LS(2, 613) = "Emergency On"

        Csetting.LS(0, 612) = "紧急报警退出"
        Csetting.LS(1, 612) = "Emergency Off"
        Csetting.LS(2, 612) = "Emergency Off"

        ' ID 622 closes the lower block. The next assigned ID is 661.
        Csetting.LS(0, 622) = "静躁 开/关"
        Csetting.LS(1, 622) = "Squelch On/Off"
        Csetting.LS(2, 622) = "Squelch On/Off"


        ' The assigned IDs jump from 626 to 661 here. IDs 627 to 660 are not written.
        Csetting.LS(0, 661) = "广播呼叫"
        ' IDs 661 to 665 are on/off functions. Rows 1 and 2 are identical English for each of
        ' them.
        Csetting.LS(1, 661) = "Brodacast Call"
        Csetting.LS(2, 661) = "Brodacast Call"

        Csetting.LS(0, 662) = "声控 开/关"
        Csetting.LS(1, 662) = "Vox On/Off"
        Csetting.LS(2, 662) = "Vox On/Off"


        Csetting.LS(0, 663) = "加密 开/关"
        Csetting.LS(1, 663) = "Encrypt On/Off"
        Csetting.LS(2, 663) = "Encrypt On/Off"


        Csetting.LS(0, 664) = "单独工作 开/关"
        Csetting.LS(1, 664) = "Work Alone On/Off"
        Csetting.LS(2, 664) = "Work Alone On/Off"


        Csetting.LS(0, 665) = "降噪 开/关"
        Csetting.LS(1, 665) = "Noise Reduction On/Off"
        Csetting.LS(2, 665) = "Noise Reduction On/Off"


        ' IDs 666 to 671 are numbered one-touch call slots. The digit in each text equals the ID
        ' minus 665.
        Csetting.LS(0, 666) = "一键通 1"
        Csetting.LS(1, 666) = "One Call 1"
        Csetting.LS(2, 666) = "One Call 1"


        Csetting.LS(0, 667) = "一键通 2"
        Csetting.LS(1, 667) = "One Call 2"
        Csetting.LS(2, 667) = "One Call 2"


        Csetting.LS(0, 668) = "一键通 3"
        Csetting.LS(1, 668) = "One Call 3"
        Csetting.LS(2, 668) = "One Call 3"


        Csetting.LS(0, 669) = "一键通 4"
        Csetting.LS(1, 669) = "One Call 4"
        Csetting.LS(2, 669) = "One Call 4"

        Csetting.LS(0, 670) = "一键通 5"
        Csetting.LS(1, 670) = "One Call 5"
        Csetting.LS(2, 670) = "One Call 5"

        Csetting.LS(0, 671) = "一键通 6"
        Csetting.LS(1, 671) = "One Call 6"
        Csetting.LS(2, 671) = "One Call 6"

        ' ID 672 relates to 187, and 684, 685, 693 and 694 are further light functions.
        Csetting.LS(0, 672) = "手电筒"
        Csetting.LS(1, 672) = "Lamp"
        Csetting.LS(2, 672) = "Lamp"

        ' ID 673 queries the TDMA direct state that 293 labels in the channel screens.
        Csetting.LS(0, 673) = "查询直通双时隙状态"
        Csetting.LS(1, 673) = "TDMA state"
        Csetting.LS(2, 673) = "TDMA state"

        Csetting.LS(0, 674) = "信道锁"
        Csetting.LS(1, 674) = "Channel Lock"
        Csetting.LS(2, 674) = "Channel Lock"

        Csetting.LS(0, 675) = "所有哑音开/关"
        Csetting.LS(1, 675) = "CTCSS/CDCSS On/Off"
        Csetting.LS(2, 675) = "CTCSS/CDCSS On/Off"

        ' IDs 676 to 680 are recording key functions. The recording screen captions are in
        ' Lang_GPS at 721 onward.
        Csetting.LS(0, 676) = "录音开/关"
        Csetting.LS(1, 676) = "Record On/Off"
        Csetting.LS(2, 676) = "Record On/Off"

        Csetting.LS(0, 677) = "录音删除"
        Csetting.LS(1, 677) = "Record Delete"
        Csetting.LS(2, 677) = "Record Delete"

        Csetting.LS(0, 678) = "录音上一笔"
        Csetting.LS(1, 678) = "Record Previos"
        Csetting.LS(2, 678) = "Record Previos"

        Csetting.LS(0, 679) = "录音下一笔"
        Csetting.LS(1, 679) = "Record Next"
        Csetting.LS(2, 679) = "Record Next"

        Csetting.LS(0, 680) = "录音删除全部"
        Csetting.LS(1, 680) = "Record Delete All"
        Csetting.LS(2, 680) = "Record Delete All"


        ' ID 681 and ID 682 toggle Bluetooth and GPS. 687 and 688 query the same two functions.
        Csetting.LS(0, 681) = "蓝牙开/关"
        Csetting.LS(1, 681) = "Bluetooth On/Off"
        Csetting.LS(2, 681) = "Bluetooth On/Off"

        Csetting.LS(0, 682) = "卫星定位开/关"
        Csetting.LS(1, 682) = "GPS On/Off"
        Csetting.LS(2, 682) = "GPS On/Off"

        ' ID 683 is skipped between 682 and 684.
        Csetting.LS(0, 684) = "激光灯"
        Csetting.LS(1, 684) = "Laser Lamp On/Off"
        Csetting.LS(2, 684) = "Laser Lamp On/Off"

        Csetting.LS(0, 685) = "爆闪灯"
        Csetting.LS(1, 685) = "Flash Lamp On/Off"
        Csetting.LS(2, 685) = "Flash Lamp On/Off"

        ' IDs 686, 691 and 692 are noise cancelling functions, alongside the on/off entry at 665.
        Csetting.LS(0, 686) = "降噪模式"
        Csetting.LS(1, 686) = "Noise Cancel Type"
        Csetting.LS(2, 686) = "Noise Cancel Type"

        Csetting.LS(0, 687) = "查询GPS状态"
        Csetting.LS(1, 687) = "GPS State"
        Csetting.LS(2, 687) = "GPS State"

        Csetting.LS(0, 688) = "查询蓝牙状态"
        Csetting.LS(1, 688) = "Bluetooth State"
        Csetting.LS(2, 688) = "Bluetooth State"

        ' ID 689 has the same English as ID 702 ("GPS Report") but different Chinese text.
        Csetting.LS(0, 689) = "GPS一键上报"
        Csetting.LS(1, 689) = "GPS Report"
        Csetting.LS(2, 689) = "GPS Report"

        Csetting.LS(0, 690) = "蓝牙mac地址写入"
        Csetting.LS(1, 690) = "Write Bluetooth mac address"
        Csetting.LS(2, 690) = "Write Bluetooth mac address"

        Csetting.LS(0, 691) = "发射降噪等级"
        Csetting.LS(1, 691) = "TX Noise Cancel Level"
        Csetting.LS(2, 691) = "TX Noise Cancel Level"

        Csetting.LS(0, 692) = "接收降噪等级"
        Csetting.LS(1, 692) = "RX Noise Cancel Level"
        Csetting.LS(2, 692) = "RX Noise Cancel Level"

        ' IDs 693 and 694 are the last key functions. 694 is the off case of 693.
        Csetting.LS(0, 693) = "灯光控制"
        Csetting.LS(1, 693) = "Light Control"
        Csetting.LS(2, 693) = "Light Control"

        Csetting.LS(0, 694) = "灯光控制关闭"
        Csetting.LS(1, 694) = "Light Control Off"
        Csetting.LS(2, 694) = "Light Control Off"
    End Sub

    ''' <summary>
    ''' Despite the name, this routine fills both the GPS and Bluetooth captions at 700 to 711 and
    ''' the recording screen texts at 721 to 748. IDs 712 to 720 are not written.
    ''' </summary>
    Sub Lang_GPS()
        ' ID 700 stores "GPS" in all three rows, so switching the language does not change it.
        Csetting.LS(0, 700) = "GPS"
        Csetting.LS(1, 700) = "GPS"
        Csetting.LS(2, 700) = "GPS"

        ' IDs 701 to 709 are GPS settings fields. 708 carries a metre unit hint in rows 0 and 1.
        Csetting.LS(0, 701) = "定位系统"
        Csetting.LS(1, 701) = "GPS Enable"
        Csetting.LS(2, 701) = "GPS Enable"

        Csetting.LS(0, 702) = "定位回报"
        Csetting.LS(1, 702) = "GPS Report"
        Csetting.LS(2, 702) = "GPS Report"

        Csetting.LS(0, 703) = "时区"
        Csetting.LS(1, 703) = "Time Zone"
        Csetting.LS(2, 703) = "Time Zone"

        ' ID 704 and ID 732 share the Chinese 目标ID, but 704 uses "Destination Identity" and 732
        ' uses "DestID".
        Csetting.LS(0, 704) = "目标ID"
        Csetting.LS(1, 704) = "Destination Identity"
        Csetting.LS(2, 704) = "Destination Identity"

        Csetting.LS(0, 705) = "命令ID"
        Csetting.LS(1, 705) = "GPS Command Identity"
        Csetting.LS(2, 705) = "GPS Command Identity"

        Csetting.LS(0, 706) = "最小报告间隔"
        Csetting.LS(1, 706) = "Minimum Reporting Interval"
        Csetting.LS(2, 706) = "Minimum Reporting Interval"

        Csetting.LS(0, 707) = "定时报告间隔"
        Csetting.LS(1, 707) = "Report Interval"
        Csetting.LS(2, 707) = "Report Interval"

        Csetting.LS(0, 708) = "固定距离报告间隔(米)"
        Csetting.LS(1, 708) = "Default Report Distance(M)"
        Csetting.LS(2, 708) = "Default Report Distance(M)"

        Csetting.LS(0, 709) = "数据最大有效期"
        Csetting.LS(1, 709) = "Maximum Age Of Report Fix"
        Csetting.LS(2, 709) = "Maximum Age Of Report Fix"

        ' Row 0 here, 关闭, is the same as IDs 44 and 157. The English rows of those three IDs are
        ' all different.
        Csetting.LS(0, 710) = "关闭"
        Csetting.LS(1, 710) = "Disible"
        Csetting.LS(2, 710) = "Disible"

        ' ID 711 is the last of the GPS and Bluetooth group, and the nine IDs 712 to 720 follow
        ' unwritten.
        Csetting.LS(0, 711) = "蓝牙"
        Csetting.LS(1, 711) = "Bluetooth"
        Csetting.LS(2, 711) = "Bluetooth"

        ' The recording screen texts start here at 721. They continue to 748, including the export
        ' and delete result messages at 740 to 747.
        Csetting.LS(0, 721) = "发射录音"
        Csetting.LS(1, 721) = "Tx Record"
        Csetting.LS(2, 721) = "Tx Record"

        Csetting.LS(0, 722) = "接收录音"
        Csetting.LS(1, 722) = "Rx Record"
        Csetting.LS(2, 722) = "Rx Record"

        ' IDs 723 and 724 share the Chinese 录音. Only their English distinguishes "Recording" from
        ' "Record".
        Csetting.LS(0, 723) = "录音"
        Csetting.LS(1, 723) = "Recording"
        Csetting.LS(2, 723) = "Recording"

        Csetting.LS(0, 724) = "录音"
        Csetting.LS(1, 724) = "Record"
        Csetting.LS(2, 724) = "Record"

        Csetting.LS(0, 725) = "全部"
        Csetting.LS(1, 725) = "ALL"
        Csetting.LS(2, 725) = "ALL"

        Csetting.LS(0, 726) = "查询"
        Csetting.LS(1, 726) = "Sort"
        Csetting.LS(2, 726) = "Sort"

        ' IDs 727 and 728 are the start and end dates of a filter. 739 is the plain date caption.
        Csetting.LS(0, 727) = "开始日期"
        Csetting.LS(1, 727) = "Start Date"
        Csetting.LS(2, 727) = "Start Date"

        Csetting.LS(0, 728) = "始束日期"
        Csetting.LS(1, 728) = "End Date"
        Csetting.LS(2, 728) = "End Date"

        Csetting.LS(0, 729) = "发射"
        Csetting.LS(1, 729) = "Tx"
        Csetting.LS(2, 729) = "Tx"

        Csetting.LS(0, 730) = "接收"
        Csetting.LS(1, 730) = "Rx"
        Csetting.LS(2, 730) = "Rx"

        Csetting.LS(0, 731) = "源ID"
        Csetting.LS(1, 731) = "SrcID"
        Csetting.LS(2, 731) = "SrcID"

        Csetting.LS(0, 732) = "目标ID"
        Csetting.LS(1, 732) = "DestID"
        Csetting.LS(2, 732) = "DestID"

        ' ID 733 labels the export action whose results are 740 and 741.
        Csetting.LS(0, 733) = "导出"
        Csetting.LS(1, 733) = "Download"
        Csetting.LS(2, 733) = "Download"

        Csetting.LS(0, 734) = "筛选"
        Csetting.LS(1, 734) = "Select"
        Csetting.LS(2, 734) = "Select"

        ' IDs 735, 738 and 748 are playback controls. ID 907 in Lang901 repeats the Chinese and
        ' English of 735.
        Csetting.LS(0, 735) = "播放"
        Csetting.LS(1, 735) = "Play"
        Csetting.LS(2, 735) = "Play"

        Csetting.LS(0, 736) = "开档"
        Csetting.LS(1, 736) = "Open"
        Csetting.LS(2, 736) = "Open"

        Csetting.LS(0, 737) = "存档"
        Csetting.LS(1, 737) = "Save"
        Csetting.LS(2, 737) = "Save"

        Csetting.LS(0, 738) = "暂停"
        Csetting.LS(1, 738) = "Pause"
        Csetting.LS(2, 738) = "Pause"

        Csetting.LS(0, 739) = "日期"
        Csetting.LS(1, 739) = "Date"
        Csetting.LS(2, 739) = "Date"

        ' IDs 740 to 747 are result messages, apart from the captions 743 and 744. Their rows 1
        ' and 2 are identical English.
        Csetting.LS(0, 740) = "导出成功"
        Csetting.LS(1, 740) = "Download succeeded."
        Csetting.LS(2, 740) = "Download succeeded."

        Csetting.LS(0, 741) = "导出失败"
        Csetting.LS(1, 741) = "Download failed."
        Csetting.LS(2, 741) = "Download failed."

        Csetting.LS(0, 742) = "删除全部"
        Csetting.LS(1, 742) = "Delete all."
        Csetting.LS(2, 742) = "Delete all."

        Csetting.LS(0, 743) = "时间(秒)"
        Csetting.LS(1, 743) = "Time(Sec)"
        Csetting.LS(2, 743) = "Time(Sec)"

        Csetting.LS(0, 744) = "发射或接收"
        Csetting.LS(1, 744) = "Tx or Rx"
        Csetting.LS(2, 744) = "Tx or Rx"

        Csetting.LS(0, 745) = "录音数据為空"
        Csetting.LS(1, 745) = "Recording data is empty."
        Csetting.LS(2, 745) = "Recording data is empty."

        Csetting.LS(0, 746) = "录音数据已全部删除"
        Csetting.LS(1, 746) = "All recorded data has been deleted."
        Csetting.LS(2, 746) = "All recorded data has been deleted."

        Csetting.LS(0, 747) = "录音数据删除失败!"
        Csetting.LS(1, 747) = "Recording data deletion failed."
        Csetting.LS(2, 747) = "Recording data deletion failed."

        Csetting.LS(0, 748) = "结束"
        Csetting.LS(1, 748) = "End"
        Csetting.LS(2, 748) = "End"
    End Sub
    'R9N 語系設定
    Sub Lang901()
        ' i only holds the ID for the current block. Each block sets it once and then writes all
        ' three rows with it. If a block is copied and i is left unchanged, it overwrites the
        ' previous ID's texts instead of adding a new entry. IDs 901 to 909 are written here, and
        ' nothing above 909.
        Dim i As Integer
        '背光灯
        i = 901
        ' In every block except 906, row 2 receives the same string as row 0. In 906 the two rows
        ' differ in their first character.
        Csetting.LS(0, i) = "背光灯"
        Csetting.LS(1, i) = "Backlight"
        Csetting.LS(2, i) = "背光灯"

        i = 902
        Csetting.LS(0, i) = "背光灯模式"
        Csetting.LS(1, i) = "Backlight Mode"
        Csetting.LS(2, i) = "背光灯模式"

        i = 903
        Csetting.LS(0, i) = "背光灯时间(秒)"
        Csetting.LS(1, i) = "Backlight Timer(sec)"
        Csetting.LS(2, i) = "背光灯时间(秒)"

        i = 904
        ' IDs 904 and 905 are the two backlight mode values, always-on and timed, under the
        ' caption at 902.
        Csetting.LS(0, i) = "常开"
        Csetting.LS(1, i) = "Always"
        Csetting.LS(2, i) = "常开"

        i = 905
        Csetting.LS(0, i) = "定时"
        Csetting.LS(1, i) = "Timing"
        Csetting.LS(2, i) = "定时"

        i = 906
        ' ID 906 shares its English with 724, and 907 shares rows 0 and 1 with 735. They remain
        ' separate slots.
        Csetting.LS(0, i) = "录音"
        Csetting.LS(1, i) = "Record"
        Csetting.LS(2, i) = "錄音"

        i = 907
        Csetting.LS(0, i) = "播放"
        Csetting.LS(1, i) = "Play"
        Csetting.LS(2, i) = "播放"

        i = 908
        Csetting.LS(0, i) = "停止"
        Csetting.LS(1, i) = "Stop"
        Csetting.LS(2, i) = "停止"

        i = 909
        ' ID 909 shares the Chinese 开启 with 158 and 367, but uses the English "Open".
        Csetting.LS(0, i) = "开启"
        Csetting.LS(1, i) = "Open"
        Csetting.LS(2, i) = "开启"
    End Sub
    ''' <summary>
    ''' The message box buttons (1352, 1811 to 1823) and the empty emergency system (1900).
    ''' </summary>
    Sub Lang1800()
        ' ID 1352 matches 171 and 512 in rows 0 and 1 but uses 확인 in row 2.
        Csetting.LS(0, 1352) = "确定"
        Csetting.LS(1, 1352) = "OK"
        Csetting.LS(2, 1352) = "확인"

        ' The ampersand stays in the stored string. Each row puts it before the same Latin letter
        ' (N, Y, C), so a button keeps one access letter in all three languages.
        Csetting.LS(0, 1811) = "否(&N)"
        Csetting.LS(1, 1811) = "&No"
        Csetting.LS(2, 1811) = "아니요(&N)"

        Csetting.LS(0, 1812) = "是(&Y)"
        Csetting.LS(1, 1812) = "&Yes"
        Csetting.LS(2, 1812) = "예(&Y)"

        Csetting.LS(0, 1813) = "取消(&C)"
        Csetting.LS(1, 1813) = "&Cancel"
        Csetting.LS(2, 1813) = "취소(&C)"

        ' ID 1823 is identical in all three rows to ID 44.
        Csetting.LS(0, 1823) = "关闭"
        Csetting.LS(1, 1823) = "Close"
        Csetting.LS(2, 1823) = "닫기"

        ' ID 1900 matches 246 and 600 in every row. It is also the largest index any routine here
        ' writes.
        Csetting.LS(0, 1900) = "无"
        Csetting.LS(1, 1900) = "None"
        Csetting.LS(2, 1900) = "없음"
    End Sub
End Module
