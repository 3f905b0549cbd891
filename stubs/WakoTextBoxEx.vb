' Stand-in for the WakoTextBoxEx control library (outside code that no registry serves):
' a TextBox whose background is OnBackColor while it has the focus and OutBackColor after.
Namespace Global.WakoTextBoxEx

    Public Class WakoTextBoxEx
        Inherits System.Windows.Forms.TextBox

        Public Property OnBackColor As System.Drawing.Color
        Public Property OutBackColor As System.Drawing.Color

        Protected Overrides Sub OnGotFocus(ByVal e As System.EventArgs)
            BackColor = OnBackColor
            MyBase.OnGotFocus(e)
        End Sub

        Protected Overrides Sub OnLostFocus(ByVal e As System.EventArgs)
            BackColor = OutBackColor
            MyBase.OnLostFocus(e)
        End Sub

    End Class

End Namespace
