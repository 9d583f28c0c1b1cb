''' <summary>
''' Checks that both add dialogs return typed text without leading or trailing spaces or tabs, and
''' that spaces alone come back empty. The Type helper sets the text of a control found by name
''' anywhere inside the form.
''' </summary>
Public Class DialogTests

    Private Shared Sub Type(form As Form, textBox As String, text As String)
        form.Controls.Find(textBox, True)(0).Text = text
    End Sub

    <Fact>
    Public Sub DialogsGiveTheEnteredTextTrimmed()
        Using dialog As New AddWordDialog
            Type(dialog, "tbNewWord", "  colour ")
            Assert.Equal("colour", dialog.NewWord)
            Type(dialog, "tbNewWord", "   ")
            Assert.Equal("", dialog.NewWord)
        End Using
        Using dialog As New AddAutoCorrection
            Type(dialog, "tbErrorToBeCorrected", " teh ")
            Type(dialog, "tbCorrection", vbTab & "the  ")
            Assert.Equal("teh", dialog.ErrorToBeCorrected)
            Assert.Equal("the", dialog.Correction)
        End Using
    End Sub

End Class
