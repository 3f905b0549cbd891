<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The four jobs through the program's own main window and options dialog, and the rules they rest on.
Public Class JobTests
    Implements IDisposable

    ''' <summary>
    ''' The settings file that Get_Sys and Put_Sys use; each test starts and ends with it deleted.
    ''' </summary>
    Private ReadOnly IniPath As String = Get_AppPath2() & "\" & Get_AppExeName2() & ".ini"
    Private ReadOnly Main As New frmMain

    Public Sub New()
        System.IO.File.Delete(IniPath)
        ' Sets every global to "x" so that a test fails if loading does not overwrite them.
        strTokumeiMode = "x"
        For i As Integer = 1 To 10
            strJihiName(i) = "x"
        Next
        ' Showing the window raises Load, so Get_Sys runs with no file and the defaults load.
        Main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Main.Dispose()
        System.IO.File.Delete(IniPath)
    End Sub

    ' Clicks the main window's button and hands the dialog it opens to act, which must close it.
    Private Sub OpenOptions(ByVal act As Action(Of frmOption))
        ' ShowDialog blocks inside PerformClick but runs its own message loop, and this timer
        ' ticks on that loop, finds the dialog and hands it to act; if act leaves the dialog open,
        ' PerformClick never returns.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim dlg As frmOption = Application.OpenForms.OfType(Of frmOption)().FirstOrDefault()
                                   If dlg IsNot Nothing Then
                                       ' The timer stops before act runs, so act runs at most
                                       ' once, even if it pumps messages.
                                       timer.Stop()
                                       act(dlg)
                                   End If
                               End Sub
        timer.Start()
        Main.cmdOption.PerformClick()
        timer.Dispose()
    End Sub

    Private Function Shown() As String()
        Dim texts As String() = Nothing
        OpenOptions(Sub(dlg)
                        ' Array order: checkbox state, then the boxes for names 1, 2, 3, 5 and 10.
                        texts = {dlg.chkTokumei.Checked.ToString, dlg.txtJihi1.Text, dlg.txtJihi2.Text, dlg.txtJihi3.Text,
                                 dlg.txtJihi5.Text, dlg.txtJihi10.Text}
                        dlg.cmdCancel.PerformClick()
                    End Sub)
        Return texts
    End Function

    <Fact>
    Public Sub Start_LoadsDefaultsWithoutAFile()
        ' This rests on the constructor's Show, which loads settings while no file exists.
        Assert.Equal("0", strTokumeiMode)
        Assert.Equal("自費1", strJihiName(1))
        Assert.Equal("自費10", strJihiName(10))
    End Sub

    <Fact>
    Public Sub Options_ShowsStoredValuesAndHighlightsTheFocusedField()
        ' Main loaded before this file existed, so Get_Sys must run again to read it.
        System.IO.File.WriteAllText(IniPath, "[Option]" & vbLf & "Tokumei=1" & vbLf & "Jihi2=文書料" & vbLf)
        Get_Sys()
        Dim colors As New List(Of System.Drawing.Color)
        Dim texts As String() = Nothing
        OpenOptions(Sub(dlg)
                        colors.Add(dlg.txtJihi1.BackColor)
                        ' txtJihi1 has the focus first and shows LemonChiffon; moving the focus
                        ' turns it White and highlights txtJihi2.
                        dlg.txtJihi2.Focus()
                        colors.Add(dlg.txtJihi1.BackColor)
                        colors.Add(dlg.txtJihi2.BackColor)
                        texts = {dlg.chkTokumei.Checked.ToString, dlg.txtJihi1.Text, dlg.txtJihi2.Text}
                        dlg.cmdCancel.PerformClick()
                    End Sub)
        Assert.Equal({"True", "自費1", "文書料"}, texts)
        Assert.Equal({System.Drawing.Color.LemonChiffon, System.Drawing.Color.White, System.Drawing.Color.LemonChiffon}, colors)
    End Sub

    <Fact>
    Public Sub Save_WritesNamesAndModeForTheNextOpeningAndStart()
        OpenOptions(Sub(dlg)
                        dlg.txtJihi1.Text = "初診料"
                        dlg.txtJihi3.Text = ""
                        dlg.chkTokumei.Checked = True
                        dlg.cmdSave.PerformClick()
                    End Sub)
        ' Save closes the dialog.
        Assert.False(Application.OpenForms.OfType(Of frmOption)().Any())
        ' On reopening, the emptied name 3 stays empty instead of falling back to its default.
        Assert.Equal({"True", "初診料", "自費2", "", "自費5", "自費10"}, Shown())

        Using nextStart As New frmMain
            ' Set after construction, so only the new window's Load can restore "" from the file.
            strJihiName(3) = "x"
            nextStart.Show()
        End Using
        Assert.Equal("1", strTokumeiMode)
        Assert.Equal("初診料", strJihiName(1))
        Assert.Equal("", strJihiName(3))
    End Sub

    <Fact>
    Public Sub Cancel_WritesNothingAndTheNextOpeningShowsStoredValues()
        OpenOptions(Sub(dlg)
                        dlg.txtJihi1.Text = "初診料"
                        dlg.chkTokumei.Checked = True
                        dlg.cmdCancel.PerformClick()
                    End Sub)
        ' Cancel writes no file, so the next opening shows the defaults again.
        Assert.False(System.IO.File.Exists(IniPath))
        Assert.Equal({"False", "自費1", "自費2", "自費3", "自費5", "自費10"}, Shown())
    End Sub

    <Fact>
    Public Sub Rules_OnlyOneChecksMissingKeysDefaultEmptyStaysEmptyLongValuesAreCut()
        System.IO.File.WriteAllText(IniPath, "[Other]" & vbLf & "Keep=1" & vbLf & "[Option]" & vbLf & "Tokumei=2" & vbLf &
                                    "Jihi1=" & New String("a"c, 300) & vbLf & "Jihi3=" & vbLf)
        Get_Sys()
        ' "2" is kept as read, yet the checkbox shows False, so only "1" checks it.
        Assert.Equal("2", strTokumeiMode)
        ' The stub keeps nSize - 1 characters, so 300 characters come back as 255.
        Assert.Equal(255, strJihiName(1).Length)
        ' Jihi3 is present but empty and stays empty; the keys that are missing get their
        ' defaults.
        Assert.Equal({"False", strJihiName(1), "自費2", "", "自費5", "自費10"}, Shown())

        Put_Sys()
        Dim written As String = System.IO.File.ReadAllText(IniPath)
        ' The other section survives because the stub reads the existing file before writing it.
        Assert.Contains("[Other]", written)
        ' The pattern allows spaces around "=" so that it accepts how the INI writer formats
        ' lines.
        Assert.Matches("Keep\s*=\s*1", written)
    End Sub

End Class
