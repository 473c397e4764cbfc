''' <summary>
''' Key filter of the decimal fields (check of the decimal separator): digits and control keys pass,
''' a point or a comma becomes the culture's decimal separator once per box, any other key is dropped.
''' </summary>
Module chkSepDec
    Sub pv(e As KeyPressEventArgs, box As TextBox)
        Dim separatore As String = Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator

        If Char.IsDigit(e.KeyChar) Or Char.IsControl(e.KeyChar) Then
            Return
        ElseIf (e.KeyChar = "."c Or e.KeyChar = ","c) And Not box.Text.Contains(separatore) Then
            e.KeyChar = separatore(0)
        Else
            e.Handled = True
        End If
    End Sub
End Module
