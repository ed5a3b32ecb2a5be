' Stand-ins for the Wako input controls that the designers use (outside code that can't be had
' here): a TextBox and a ComboBox whose back colour is OnBackColor while they have the focus and
' OutBackColor otherwise, and a plain DateTimePicker.
Namespace WakoTextBox7
    Public Class WakoTextBox7
        Inherits TextBox

        Public Property OnBackColor As Color = Color.LemonChiffon
        Public Property OutBackColor As Color = Color.White

        Protected Overrides Sub OnEnter(e As EventArgs)
            BackColor = OnBackColor
            MyBase.OnEnter(e)
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            BackColor = OutBackColor
            MyBase.OnLeave(e)
        End Sub
    End Class
End Namespace

Namespace WakoComboBox7
    Public Class WakoComboBox7
        Inherits ComboBox

        Public Property OnBackColor As Color = Color.LemonChiffon
        Public Property OutBackColor As Color = Color.White

        Protected Overrides Sub OnEnter(e As EventArgs)
            BackColor = OnBackColor
            MyBase.OnEnter(e)
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            BackColor = OutBackColor
            MyBase.OnLeave(e)
        End Sub
    End Class
End Namespace

Namespace WakoDateTimePicker7
    Public Class WakoDateTimePicker
        Inherits DateTimePicker
    End Class
End Namespace
