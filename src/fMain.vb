''' <summary>
''' Wraps the text typed into tbInput in Spanish opening and closing punctuation and mirrors the
''' result live into tbOutput, which a button can copy to the clipboard. Typing in tbInput and
''' changing cbChoice both call UpdateOutput, which rebuilds the output from the current input and
''' the selected index each time. A dropdown menu under btnInsert appends accented letters through
''' AddSymbol. Because that assigns tbInput.Text, it raises TextChanged and refreshes the output in
''' the same way as typing. On load the choice is set to index 0, so the question style applies
''' before any input arrives.
''' </summary>
Public Class fMain
    Private Sub fMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cbChoice.SelectedIndex = 0
    End Sub

    Private Sub btnCopyToClipboard_Click(sender As Object, e As EventArgs) Handles btnCopyToClipboard.Click
        ' The check matters because Clipboard.SetText throws on an empty string.
        If tbOutput.Text <> String.Empty Then
            Clipboard.SetText(tbOutput.Text)
        End If
    End Sub

    Private Function ShowQuestion(text As String) As String
        ' For example, "Qué hora es" becomes "¿Qué hora es?".
        Return String.Format("¿{0}?", text)
    End Function

    Private Function ShowExclamation(text As String) As String
        Return String.Format("¡{0}!", text)
    End Function

    Private Sub tbInput_TextChanged(sender As Object, e As EventArgs) Handles tbInput.TextChanged
        UpdateOutput()
    End Sub

    Private Sub UpdateOutput()
        If tbInput.Text <> String.Empty Then
            ' Index 0 adds question marks and index 1 adds exclamation marks. Any other index,
            ' including -1 when nothing is selected, copies the input unchanged.
            Select Case cbChoice.SelectedIndex
                Case 0
                    tbOutput.Text = ShowQuestion(tbInput.Text)
                Case 1
                    tbOutput.Text = ShowExclamation(tbInput.Text)
                Case Else
                    tbOutput.Text = tbInput.Text
            End Select
        Else
            ' Clearing the output here keeps empty input from producing a bare "¿?" or "¡!".
            tbOutput.Text = ""
        End If
    End Sub

    Private Sub cbChoice_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbChoice.SelectedIndexChanged
        UpdateOutput()
    End Sub

    Private Sub btnInsert_Click(sender As Object, e As EventArgs) Handles btnInsert.Click
        ' The offset puts the menu's top-left corner at the button's bottom-left corner, so the
        ' menu drops directly below the button.
        menuInsert.Show(btnInsert, New Point(0, btnInsert.Height))
    End Sub

    Private Sub AddSymbol(symbol As Char)
        ' The symbol is always appended at the end of the text, wherever the caret is.
        tbInput.Text += symbol
    End Sub

    ''' <summary>
    ''' Each letter has two handlers: the unsuffixed item adds the lowercase form and the item
    ''' ending in 1 adds the uppercase form.
    ''' </summary>
    Private Sub ÁToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ÁToolStripMenuItem.Click
        AddSymbol("á")
    End Sub

    Private Sub ÁToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ÁToolStripMenuItem1.Click
        AddSymbol("Á")
    End Sub

    Private Sub ÉToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ÉToolStripMenuItem.Click
        AddSymbol("é")
    End Sub

    Private Sub ÉToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ÉToolStripMenuItem1.Click
        AddSymbol("É")
    End Sub

    Private Sub ÍToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ÍToolStripMenuItem.Click
        AddSymbol("í")
    End Sub

    Private Sub ÍToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ÍToolStripMenuItem1.Click
        AddSymbol("Í")
    End Sub

    Private Sub ÓToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ÓToolStripMenuItem.Click
        AddSymbol("ó")
    End Sub

    Private Sub ÓToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ÓToolStripMenuItem1.Click
        AddSymbol("Ó")
    End Sub

    Private Sub ÚToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ÚToolStripMenuItem.Click
        AddSymbol("ú")
    End Sub

    Private Sub ÚToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ÚToolStripMenuItem1.Click
        AddSymbol("Ú")
    End Sub

    Private Sub ÜToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ÜToolStripMenuItem.Click
        AddSymbol("ü")
    End Sub

    Private Sub ÜToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ÜToolStripMenuItem1.Click
        AddSymbol("Ü")
    End Sub

    Private Sub ÑToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ÑToolStripMenuItem.Click
        AddSymbol("ñ")
    End Sub

    Private Sub ÑToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ÑToolStripMenuItem1.Click
        AddSymbol("Ñ")
    End Sub
End Class
