''' <summary>
''' Lets the user edit ten names held in the shared array strJihiName and the shared flag
''' strTokumeiMode; loading copies them into the controls, saving copies them back, calls Put_Sys
''' and closes.
''' </summary>
Public Class frmOption

    ''' <summary>
    ''' キャンセルONクリック時の処理
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Closing here leaves the shared values unchanged, so edits are discarded.
        Close()
    End Sub

    ''' <summary>
    ''' 保存ONクリック時の処理
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Dim intRtn As Integer

        ' Indexes 1 to 10 map to txtJihi1 to txtJihi10; index 0 is not touched.
        strJihiName(1) = txtJihi1.Text
        strJihiName(2) = txtJihi2.Text
        strJihiName(3) = txtJihi3.Text
        strJihiName(4) = txtJihi4.Text
        strJihiName(5) = txtJihi5.Text
        strJihiName(6) = txtJihi6.Text
        strJihiName(7) = txtJihi7.Text
        strJihiName(8) = txtJihi8.Text
        strJihiName(9) = txtJihi9.Text
        strJihiName(10) = txtJihi10.Text

        ' Stored as "1" or "0" to match the test in frmOption_Load.
        If chkTokumei.Checked = True Then
            strTokumeiMode = "1"
        Else
            strTokumeiMode = "0"
        End If

        ' Put_Sys runs only after the shared values hold the new entries.
        intRtn = Put_Sys()

        Close()

    End Sub

    Private Sub frmOption_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Icon = frmMain.Icon

        txtJihi1.Text = strJihiName(1)
        txtJihi2.Text = strJihiName(2)
        txtJihi3.Text = strJihiName(3)
        txtJihi4.Text = strJihiName(4)
        txtJihi5.Text = strJihiName(5)
        txtJihi6.Text = strJihiName(6)
        txtJihi7.Text = strJihiName(7)
        txtJihi8.Text = strJihiName(8)
        txtJihi9.Text = strJihiName(9)
        txtJihi10.Text = strJihiName(10)

        ' Any value other than "1" leaves the check box at its designer default.
        If strTokumeiMode = "1" Then
            chkTokumei.Checked = True
        End If

    End Sub

End Class
