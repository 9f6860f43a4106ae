' Stand-in for the host SDK's form base class.

''' <summary>
''' With KeyPreview, MoveFocusNextKey moves the focus to the next control in tab order and
''' MoveFocusPrevKey to the previous one.
''' </summary>
Public Class FormEx
    Inherits Form

    Public Property MoveFocusNextKey As Keys = Keys.None
    Public Property MoveFocusPrevKey As Keys = Keys.None

    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        If KeyPreview AndAlso keyData <> Keys.None Then
            If keyData = MoveFocusNextKey Then Return SelectNextControl(ActiveControl, True, True, True, True)
            If keyData = MoveFocusPrevKey Then Return SelectNextControl(ActiveControl, False, True, True, True)
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function
End Class
