''' <summary>
''' Holds the staff dialog's row controls and one shared instance of that dialog.
''' </summary>
Module Module_機関登録
    '従事施術者Dialog のコントロール配列（0～8 を使用）
    Public Ctrl_施術者名() As TextBox
    Public Ctrl_略称() As TextBox

    Public F施術者シート As New 従事施術者Dialog
End Module
