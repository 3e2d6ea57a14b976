Public Class FrmCheck
    ''' <summary>
    ''' Starts with 51 slots, indices 0 to 50; AddChar adds a slot when they are all used.
    ''' </summary>
    Dim MyStr(50) As Int16      '定义字符串数组
    Dim MyCheck As String       '提取出A$字符串后A只取值。
    ''' <summary>
    ''' Number of codes stored, and also the next free slot in MyStr.
    ''' </summary>
    Dim MyStrIndex As Int16     '定义字符串数组指针

    Private Sub BtnAddDec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAddDec.Click
        If TxtDec.Text.Trim(" ") = "" Then '不能对字符不赋值
            MsgBox("请指定字符ASCII码！")
        ElseIf IsNumeric(TxtDec.Text.Trim(" ")) AndAlso (CDbl(TxtDec.Text.Trim(" ")) >= 0 And CDbl(TxtDec.Text.Trim(" ")) <= 255) Then
            '字符有效范围为0-255
            AddChar(CInt(TxtDec.Text.Trim(" ")))
            ' Selecting the text lets the next code overwrite it.
            TxtDec.Focus()      '光标回到输入框上面来
            TxtDec.SelectAll()  '全选字符
        Else
            MsgBox("不在范围内！")
        End If
    End Sub

    Private Sub BtnAddHex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAddHex.Click
        If TxtHex.Text.Trim(" ") = "" Then '不能对字符不赋值
            MsgBox("请指定字符ASCII码(十六进制)！")
        ElseIf IsNumeric("&H" & TxtHex.Text.Trim(" ")) AndAlso (CDbl("&H" & TxtHex.Text.Trim(" ")) >= 0 And CDbl("&H" & TxtHex.Text.Trim(" ")) <= 255) Then
            '字符有效范围为0-255
            AddChar(CInt("&H" & TxtHex.Text.Trim(" ")))
            TxtHex.Focus()      '光标回到输入框上面来
            TxtHex.SelectAll()  '全选字符
        Else
            MsgBox("不在范围内！")
        End If
    End Sub

    Private Sub BtnAddOct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAddOct.Click
        If TxtOct.Text.Trim(" ") = "" Then '不能对字符不赋值
            MsgBox("请指定字符ASCII码！(八进制)")
        ElseIf IsNumeric("&O" & TxtOct.Text.Trim(" ")) AndAlso (CDbl("&O" & TxtOct.Text.Trim(" ")) >= 0 And CDbl("&O" & TxtOct.Text.Trim(" ")) <= 255) Then
            '字符有效范围为0-255
            AddChar(CInt("&O" & TxtOct.Text.Trim(" ")))
            TxtOct.Focus()      '光标回到输入框上面来
            TxtOct.SelectAll()  '全选字符
        Else
            MsgBox("不在范围内！")
        End If
    End Sub

    ''' <summary>
    ''' Callers only pass 0 to 255. MyStr, TxtStrAll and TxtStr are all extended together so they
    ''' stay in step.
    ''' </summary>
    Private Sub AddChar(ByVal DataChar As Int16)
        If MyStrIndex > UBound(MyStr) Then ReDim Preserve MyStr(MyStrIndex)
        MyStr(MyStrIndex) = DataChar '数组赋值
        TxtStrAll.Text = TxtStrAll.Text + "Chr(" + CStr(DataChar) + ")  "    '需要显示单个字符
        TxtStr.Text = TxtStr.Text + Chr(MyStr(MyStrIndex))  '字符串加上字符
        MyStrIndex += 1     'SubIndex加1 
        LblNotice.Text = "字符串长度为" + CStr(MyStrIndex)  'MyStrIndex减一为下标。
    End Sub

    Private Sub FrmCheck_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "数据校验助手[工控通讯版] V" + My.Application.Info.Version.Major.ToString + "." + _
        My.Application.Info.Version.Minor.ToString + "  编程:sellafen"
        MyCheck = ""
    End Sub

    Private Sub BtnClearStr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClearStr.Click
        Dim Index1 As Int16
        ' Clears slots 0 to 50, not just the ones in use.
        For Index1 = 0 To 50
            MyStr(Index1) = 0
        Next
        TxtStrAll.Text = ""
        TxtStr.Text = ""
        MyStrIndex = 0      '数组从头开始
        LblNotice.Text = "字符串长度为" + CStr(MyStrIndex)

    End Sub

    ''' <summary>
    ''' Same LRC computation, taken from the text in TxtStr instead of MyStr.
    ''' </summary>
    Private Sub GetLRC()
        Dim A$, B$, C$ '定义字符串变量
        Dim W As Int16
        A$ = "0"
        C$ = TxtStr.Text
        For W = 1 To Len(C$) Step 2 '小于C长度
            B$ = Mid$(C$, W, 2) '分取[C$]字符串从W起取两个字符
            A$ = CStr(CDbl(A$) + Val("&H" + B$)) '相加
        Next W '计数器加1，返回 FOR 语句
        A$ = CStr(CLng(A$) Xor &HFF)
        A$ = CStr(CDbl(A$) + 1) '异或后加1
        A$ = CStr(CLng(A$) And &HFF) '取最低2位
        TxtCheck.Text = Hex$(A$) '输出结果
    End Sub

    ''' <summary>
    ''' LRC over the stored codes read as hex-digit text, two characters per byte. Example: "0103"
    ''' gives 01 + 03 = 4, then 4 Xor FF = FB, FB + 1 = FC.
    ''' </summary>
    Private Sub CalcLRC()
        Dim A$, B$, CharInput$ '定义字符串变量
        Dim Index1 As Int16
        A$ = "0"
        CharInput$ = "" '赋初值
        For Index1 = 0 To (MyStrIndex - 1)
            CharInput$ = CharInput$ + Chr(MyStr(Index1))
        Next
        For Index1 = 1 To Len(CharInput$) Step 2 '小于CharInput长度
            B$ = Mid(CharInput$, Index1, 2) '分取[CharInput$]字符串从Index1起取两个字符
            A$ = CStr(CDbl(A$) + Val("&H" + B$)) '相加
        Next Index1 '计数器加1，返回 FOR 语句
        ' XOR with FF, add 1 and keep the low byte: this is the two's complement of the sum,
        ' modulo 256.
        A$ = CStr(CLng(A$) Xor &HFF)
        A$ = CStr(CDbl(A$) + 1) '异或后加1
        A$ = CStr(CLng(A$) And &HFF) '取最低2位
        TxtCheck.Text = Hex$(A$) '输出结果
    End Sub

    Private Sub BtnLRC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLRC.Click
        CalcLRC()
    End Sub

    Private Sub BtnCRC32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCRC32.Click
        CalcCRC32()
    End Sub

    ''' <summary>
    ''' Mod binds before the minus: 4 + 10 + 1 = 15 gives 256 - 15 = 241, shown as F1. A sum that is
    ''' a multiple of 256 gives 0.
    ''' </summary>
    Function LrcStr(ByVal InputData As Int32) As String '输入数据
        Dim AddForLrc As Int32
        AddForLrc = 4 + InputData + 1
        LrcStr = Hex((256 - AddForLrc Mod 256) And &HFF)
    End Function

    Private Sub BtnAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAbout.Click
        FrmAbout.ShowDialog()
    End Sub

    ''' <summary>
    ''' Modbus RTU CRC-16 over the stored codes: start at FFFF, each byte XORed into the low end,
    ''' eight right shifts, XOR with &amp;HA001 when a 1 bit drops out.
    ''' </summary>
    Private Sub CalcCRC16()
        '本函数用于对数组mystr()进行CRC16校验
        '考虑到显示数据方便，输入数据，必须是单字节的。计算也按单字节方式计算。
        '但输出也为两个字节的值，两字节是比一字节的精度要高的。故输入也为单字节，输出为双字节。
        'CRC16校验
        Dim ResultOfCheck As Int32
        ResultOfCheck = &HFFFF '初始值
        Dim IndexA As Int16
        ' With no codes stored the loop is skipped and the result shows FFFF.
        For IndexA = 0 To (MyStrIndex - 1) '循环取数据，加起来,异或上一个数据
            ResultOfCheck = MyStr(IndexA) Xor ResultOfCheck
            '下面是实现数字的CRC校验，这是用二进制，数字等表示逐位移位数值。
            Dim IndexMove As Int16
            For IndexMove = 1 To 8
                If (ResultOfCheck And &H1) <> 0 Then '有进位
                    ResultOfCheck = ResultOfCheck >> 1
                    ResultOfCheck = ResultOfCheck Xor &HA001
                Else '无进位
                    ResultOfCheck = ResultOfCheck >> 1
                End If
            Next IndexMove
        Next IndexA
        ' Hex drops leading zeros, so &H0A1B shows as A1B; the low byte is the last two digits.
        TxtCheck.Text = Hex(ResultOfCheck)
    End Sub

    Private Sub CalcCRC32()
        Dim ResultOfCheck As Int32
        ResultOfCheck = &HFFFFFFFF '初始值
        Dim IndexA As Int16
        For IndexA = 0 To (MyStrIndex - 1) '循环取数据，加起来,异或上一个数据
            ResultOfCheck = MyStr(IndexA) Xor ResultOfCheck
            Dim IndexMove As Int16
            For IndexMove = 1 To 8
                If ResultOfCheck And &H1 Then '有进位
                    ResultOfCheck = (ResultOfCheck >> 1) And &H7FFFFFFF
                    ResultOfCheck = ResultOfCheck Xor &HEDB88320
                Else '无进位
                    ResultOfCheck = (ResultOfCheck >> 1) And &H7FFFFFFF
                End If
            Next IndexMove
        Next IndexA
        TxtCheck.Text = Hex(Not ResultOfCheck)
    End Sub

    Private Sub BtnCRC16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCRC16.Click
        CalcCRC16()
    End Sub

    Private Sub Test()
        '  分析CRC16算法高低位
        Dim DataA As Integer
        Dim DataP As Integer
        Dim DataAHeight As Integer
        Dim DataABowd As Integer
        Dim Test1 As Boolean
        DataA = &H8 '二进制1000，十进制 8
        DataP = &H9 '二进制1001，十进制 9
        DataAHeight = DataA >> 1 '二进制  100，十进制 4
        DataABowd = DataP >> 1 '二进制  100，十进制 4
        Test1 = (DataP And &H1) '最后一位等于1，或取2等于1
        DataABowd = DataA Xor DataP '异或 二进制0001
        Test1 = (DataA And &H1) '最后一位等于0
        Text = "1"
    End Sub
End Class
