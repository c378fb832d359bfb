' Drives the real main window as a person would: Show runs Load, then the tests type, choose and click.
Public Class fMainTests
    ''' <summary>
    ''' Returns a form the caller owns and must dispose; each test does so through Using.
    ''' </summary>
    Private Shared Function Shown() As fMain
        Dim f As New fMain()
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub StartChoosesQuestion()
        Using f = Shown()
            ' Only the Text property changes here, with no click, so the output is expected to
            ' follow the input; the default choice wraps it as ¿…?.
            f.tbInput.Text = "Qué hora es"
            Assert.Equal("¿Qué hora es?", f.tbOutput.Text)
        End Using
    End Sub

    <Theory>
    <InlineData(1, "¡Qué hora es!")>
    <InlineData(2, "Qué hora es")>
    Public Sub ChoiceRewrapsOutput(index As Integer, expected As String)
        Using f = Shown()
            f.tbInput.Text = "Qué hora es"
            ' Per the inline data, index 1 wraps the text in ¡…! and index 2 leaves it bare.
            f.cbChoice.SelectedIndex = index
            Assert.Equal(expected, f.tbOutput.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EmptyInputEmptiesOutput()
        Using f = Shown()
            f.tbInput.Text = "Qué hora es"
            ' Clearing after real input shows that the output is reset rather than left holding
            ' the earlier result.
            f.tbInput.Text = ""
            Assert.Equal("", f.tbOutput.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CopyPutsOutputOnClipboardUnlessEmpty()
        Using f = Shown()
            f.tbInput.Text = "Qué hora es"
            f.btnCopyToClipboard.PerformClick()
            Assert.Equal("¿Qué hora es?", Clipboard.GetText())
            ' Seeding a known value lets the second click prove that an empty output leaves the
            ' clipboard untouched.
            Clipboard.SetText("antes")
            f.tbInput.Text = ""
            f.btnCopyToClipboard.PerformClick()
            Assert.Equal("antes", Clipboard.GetText())
        End Using
    End Sub

    <Fact>
    Public Sub InsertMenuAppendsEachLetter()
        Using f = Shown()
            f.btnInsert.PerformClick()
            Assert.True(f.menuInsert.Visible)
            For Each item As ToolStripItem In f.menuInsert.Items
                item.PerformClick()
                Assert.EndsWith(item.Text, f.tbInput.Text)
            Next
            ' Each click appends to the input, so this total holds only if the menu lists these
            ' fourteen letters in this order.
            Assert.Equal("áÁéÉíÍóÓúÚüÜñÑ", f.tbInput.Text)
            Assert.Equal("¿áÁéÉíÍóÓúÚüÜñÑ?", f.tbOutput.Text)
        End Using
    End Sub
End Class
