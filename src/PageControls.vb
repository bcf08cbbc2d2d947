' Helpers that the planning pages share for their status combos and their dates stored as text.
Module PageControls

    ''' <summary>
    ''' Colours a status combo for its text: "Done" green, "Pending" yellow, "Not done" red, and any
    ''' other text the default window colour.
    ''' </summary>
    Public Sub ColorCombo(ByVal combo As ComboBox, ByVal status As String)
        Select Case status
            Case "Done"
                combo.BackColor = Color.LightGreen
            Case "Pending"
                combo.BackColor = Color.Yellow
            Case "Not done"
                combo.BackColor = Color.LightCoral
            Case Else
                combo.BackColor = SystemColors.Window
        End Select
    End Sub

    ''' <summary>
    ''' Sets the picker from a date saved as text; empty text leaves the picker's default value.
    ''' </summary>
    Public Sub ShowSavedDate(ByVal picker As DateTimePicker, ByVal savedText As String)
        If savedText.Length > 0 Then
            picker.Value = DateValue(savedText)
        End If
    End Sub
End Module
