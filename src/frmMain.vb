''' <summary>
''' Calls Get_Sys when the window loads, discarding its return code, and shows frmOption as a modal
''' dialog owned by this window, disposing it after it closes.
''' </summary>
Public Class frmMain

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim intRtn As Integer

        intRtn = Get_Sys()

    End Sub

    ''' <summary>
    ''' オプションONクリック時の処理
    ''' </summary>
    Private Sub cmdOption_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOption.Click
        Using frm As New frmOption
            frm.ShowDialog(Me)
        End Using
    End Sub

End Class
