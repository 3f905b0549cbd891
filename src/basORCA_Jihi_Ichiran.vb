''' <summary>
''' Loads and saves the anonymous mode flag and ten self-pay names in the Option section of an INI
''' file named after the running assembly and kept in its folder. Get_Sys fills the shared fields
''' from that file and Put_Sys writes the fields back, so callers read with Get_Sys, edit the
''' fields, then save with Put_Sys.
''' </summary>
Module basORCA_Jihi_Ichiran

    '自費名
    Public strJihiName(10) As String
    ''' <summary>
    ''' Stays "0" until Get_Sys replaces it with the stored Tokumei value.
    ''' </summary>
    Public strTokumeiMode As String = "0"

    '印刷データバッファ
    Public strPrintData(50) As String
    Public intPrintData(50) As Integer
    Public intGTPrintData(50) As Integer

    'システム取得
    Public Function Get_Sys() As Integer

        Dim retint As Integer = 0

        Dim i As Integer
        Dim bSize As Integer
        Dim sTemp As New System.Text.StringBuilder
        Dim sIniPath As String
        Dim AppPath As String
        Dim stItem As String = ""
        Dim strBuff As String = ""

        ' One buffer of this capacity is reused for every key, so it limits the length of each
        ' value read.
        sTemp.Capacity = 256

        AppPath = Get_AppPath2()
        If AppPath.EndsWith("\") = False Then
            AppPath = AppPath & "\"
        End If
        ' For an assembly at C:\App\Foo.exe this gives C:\App\Foo.ini.
        sIniPath = AppPath & Get_AppExeName2() & ".ini"


        '---匿名モード
        bSize = GetPrivateProfileString("Option", "Tokumei", "0", sTemp, sTemp.Capacity, sIniPath)
        strTokumeiMode = sTemp.ToString

        '---自費名
        For i = 1 To 10

            ' Keys run from Jihi1 to Jihi10 and fill slots 1 to 10, so slot 0 is never set. A
            ' missing key gets its numbered default, such as 自費3.
            stItem = "Jihi" & i.ToString
            strBuff = "自費" & i.ToString
            bSize = GetPrivateProfileString("Option", stItem, strBuff, sTemp, sTemp.Capacity, sIniPath)
            strJihiName(i) = sTemp.ToString

        Next


        Return retint

    End Function

    'システム更新
    Public Function Put_Sys() As Integer

        Dim retint As Integer = 0

        Dim i As Integer
        Dim bRet As Integer
        Dim sIniPath As String
        Dim AppPath As String
        Dim stItem As String = ""

        AppPath = Get_AppPath2()
        If AppPath.EndsWith("\") = False Then
            AppPath = AppPath & "\"
        End If
        sIniPath = AppPath & Get_AppExeName2() & ".ini"

        '---匿名モード
        bRet = WritePrivateProfileString("Option", "Tokumei", strTokumeiMode, sIniPath)

        '---自費名
        For i = 1 To 10

            stItem = "Jihi" & i.ToString

            ' Writes under the same keys Get_Sys reads, so names loaded by Get_Sys are written
            ' back under their original keys.
            bRet = WritePrivateProfileString("Option", stItem, strJihiName(i), sIniPath)

        Next


    End Function

    'プログラムのフォルダ
    Public Function Get_AppPath2() As String
        Return System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
    End Function

    'プログラム名（拡張子なし）
    Public Function Get_AppExeName2() As String
        Return System.IO.Path.GetFileNameWithoutExtension(System.Reflection.Assembly.GetExecutingAssembly().Location)
    End Function

End Module
