''' <summary>
''' Shows FrmCheck and presses its buttons as a user does.
''' </summary>
Public Class FrmCheckTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit creates a new instance of the test class for each test, so every test starts with a
    ''' fresh form, and Dispose releases it afterwards.
    ''' </summary>
    Private ReadOnly Frm As New crc校验.FrmCheck

    Public Sub New()
        ' Showing the form creates its controls and runs its Load handler, which the title and
        ' label assertions rely on.
        Frm.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Frm.Dispose()
    End Sub

    Private Function Ctl(ByVal Name As String) As Control
        ' The search covers nested containers and takes the first match. A misspelled name throws,
        ' because the returned array is empty.
        Return Frm.Controls.Find(Name, True)(0)
    End Function

    Private Sub Press(ByVal Btn As String)
        CType(Ctl(Btn), Button).PerformClick()
    End Sub

    Private Sub Add(ByVal Box As String, ByVal Btn As String, ByVal Code As String)
        Ctl(Box).Text = Code
        Press(Btn)
    End Sub

    ''' <summary>
    ''' Presses Btn; the modal window it opens is handed to Answer, which must close it.
    ''' </summary>
    Private Sub PressModal(ByVal Btn As String, ByVal Answer As Action(Of Form))
        ' The timer ticks on the UI thread. A modal dialog runs its own message loop, so ticks
        ' still arrive while Press is blocked inside it.
        Dim Tick As New Timer With {.Interval = 100}
        AddHandler Tick.Tick, Sub()
                                  For Each F As Form In Application.OpenForms
                                      If F IsNot Frm And F.Visible Then
                                          Tick.Stop()
                                          Answer(F)
                                          ' Return right after Answer, because closing the dialog
                                          ' changes OpenForms while it is still being enumerated.
                                          Return
                                      End If
                                  Next
                              End Sub
        Tick.Start()
        Press(Btn)
        ' This line is reached only after the dialog has closed and the click handler has
        ' returned.
        Tick.Dispose()
    End Sub

    <Fact>
    Public Sub TitleCarriesVersionAndAuthor()
        Dim Ver = GetType(crc校验.FrmCheck).Assembly.GetName().Version
        Assert.Equal("数据校验助手[工控通讯版] V" & Ver.Major & "." & Ver.Minor & "  编程:sellafen", Frm.Text)
    End Sub

    <Fact>
    Public Sub EachAddButtonAddsOneCode()
        Add("TxtDec", "BtnAddDec", "65")
        Add("TxtHex", "BtnAddHex", "42")
        Add("TxtOct", "BtnAddOct", "103")
        ' 65 decimal, 42 hex and 103 octal all equal the codes 65, 66 and 67, giving A, B and C.
        ' Each code is listed as Chr(n) followed by two spaces.
        Assert.Equal("Chr(65)  Chr(66)  Chr(67)  ", Ctl("TxtStrAll").Text)
        Assert.Equal("ABC", Ctl("TxtStr").Text)
        Assert.Equal("字符串长度为3", Ctl("LblNotice").Text)
        ' Forty-nine more additions bring the string to 52 characters.
        For Count = 4 To 52
            Add("TxtDec", "BtnAddDec", "65")
        Next
        Assert.Equal(52, Ctl("TxtStr").Text.Length)
        Assert.Equal("字符串长度为52", Ctl("LblNotice").Text)
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheString()
        Add("TxtDec", "BtnAddDec", "65")
        Press("BtnClearStr")
        Assert.Equal("", Ctl("TxtStrAll").Text)
        Assert.Equal("", Ctl("TxtStr").Text)
        Assert.Equal("字符串长度为0", Ctl("LblNotice").Text)
    End Sub

    <Fact>
    Public Sub Crc16IsModbusRtu()
        ' With no bytes entered, the result is the initial register value.
        Press("BtnCRC16")
        Assert.Equal("FFFF", Ctl("TxtCheck").Text)
        For Each Code In {"1", "3", "0", "0", "0", "1"}
            Add("TxtDec", "BtnAddDec", Code)
        Next
        Press("BtnCRC16")
        ' The bytes 01 03 00 00 00 01 give A84, which shows that the hex result is not
        ' zero-padded.
        Assert.Equal("A84", Ctl("TxtCheck").Text)
    End Sub

    <Fact>
    Public Sub Crc32IsTheStandardOne()
        For Each Digit In "123456789"
            Add("TxtDec", "BtnAddDec", CStr(AscW(Digit)))
        Next
        ' PerformClick does nothing on a disabled button, so the test enables the button first.
        Ctl("BtnCRC32").Enabled = True
        Press("BtnCRC32")
        ' CBF43926 is the usual CRC-32 check value for the ASCII text 123456789.
        Assert.Equal("CBF43926", Ctl("TxtCheck").Text)
    End Sub

    <Fact>
    Public Sub LrcIsModbusAscii()
        ' These are the ASCII codes of the text 0103. The expected FC is 256 minus 4, the sum of
        ' the bytes 01 and 03.
        For Each Code In {"48", "49", "48", "51"}
            Add("TxtDec", "BtnAddDec", Code)
        Next
        Press("BtnLRC")
        Assert.Equal("FC", Ctl("TxtCheck").Text)
    End Sub

    <Fact>
    Public Sub LrcStrTakesTheComplementOfTheSum()
        Assert.Equal("F1", Frm.LrcStr(10))
        Assert.Equal("0", Frm.LrcStr(251))
    End Sub

    <Fact>
    Public Sub BadCodesShowAMessageAndAddNothing()
        Dim Shown = 0
        Dim Answer As Action(Of Form) = Sub(F)
                                            Shown += 1
                                            F.Close()
                                        End Sub
        ' Pressing with the decimal box still empty counts as one of the six bad inputs.
        PressModal("BtnAddDec", Answer)
        ' 100 hex is 256, 4G has a non-hex digit, and FFFFFFFF is far too large; each must be
        ' rejected.
        For Each Bad In {"100", "4G", "FFFFFFFF"}
            Ctl("TxtHex").Text = Bad
            PressModal("BtnAddHex", Answer)
        Next
        Ctl("TxtDec").Text = "abc"
        PressModal("BtnAddDec", Answer)
        Ctl("TxtOct").Text = "8"
        PressModal("BtnAddOct", Answer)
        ' One message appears per press: the empty box, three hex inputs, one decimal input and
        ' one octal input.
        Assert.Equal(6, Shown)
        Assert.Equal("", Ctl("TxtStr").Text)
        ' The label keeps its initial text because nothing was added.
        Assert.Equal("欢迎使用数据检验助手", Ctl("LblNotice").Text)
    End Sub

    <Fact>
    Public Sub AboutShowsTheVersionAndOkClosesIt()
        Dim Version = ""
        Dim About As Form = Nothing
        PressModal("BtnAbout", Sub(F)
                                   About = F
                                   Version = F.Controls.Find("LblVersion", True)(0).Text
                                   ' Pressing OK closes the dialog, which lets the click inside
                                   ' PressModal return.
                                   CType(F.Controls.Find("BtnOK", True)(0), Button).PerformClick()
                               End Sub)
        Dim Ver = GetType(crc校验.FrmCheck).Assembly.GetName().Version
        Assert.Equal("版本:V" & Ver.Major & "." & Ver.Minor, Version)
        Assert.False(About.Visible)
    End Sub
End Class
