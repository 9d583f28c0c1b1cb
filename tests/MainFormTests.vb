' The forms share one message loop and Application.OpenForms: one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class MainFormTests

    ' Clicks the main form's button, then answers the dialog that opens as a user would:
    ' types each text into the text box named before it and clicks the dialog's button.
    Private Shared Sub AddThrough(main As MainForm, mainButton As String, dialogButton As String, ParamArray entries As String())
        ' Tick runs on this thread's message loop, so it fires while the modal dialog opened below
        ' pumps messages.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                ' Any open form other than the main one counts as the dialog; until it appears,
                ' the tick waits for the next one.
                Dim dialog = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f IsNot main)
                If dialog Is Nothing Then Return
                ' Stopping first keeps a later tick from answering the same dialog again.
                timer.Stop()
                ' Entries come as name-then-text pairs, so an odd count indexes past the end.
                For i = 0 To entries.Length - 1 Step 2
                    dialog.Controls.Find(entries(i), True)(0).Text = entries(i + 1)
                Next
                CType(dialog.Controls.Find(dialogButton, True)(0), Button).PerformClick()
            End Sub
        timer.Start()
        ' PerformClick returns only after the handler's ShowDialog does, so the whole exchange
        ' finishes before this helper.
        CType(main.Controls.Find(mainButton, True)(0), Button).PerformClick()
        timer.Dispose()
    End Sub

    Private Shared Function Items(main As MainForm, list As String) As String()
        ' Cast(Of String) holds because the handlers add only strings.
        Return CType(main.Controls.Find(list, True)(0), ListBox).Items.Cast(Of String).ToArray()
    End Function

    <Fact>
    Public Sub AddWordAddsEachEnteredWordInOrder()
        Using main As New MainForm
            main.Show()
            AddThrough(main, "btAddWord", "btOK", "tbNewWord", "colour")
            AddThrough(main, "btAddWord", "btOK", "tbNewWord", "centre")
            ' These spaces trim to an empty word, so nothing is added.
            AddThrough(main, "btAddWord", "btOK", "tbNewWord", "  ")
            AddThrough(main, "btAddWord", "btCancel", "tbNewWord", "cancelled")
            Assert.Equal({"colour", "centre"}, Items(main, "lbUserDictionary"))
        End Using
    End Sub

    <Fact>
    Public Sub AddAutoCorrectionAddsEachPairInOrder()
        Using main As New MainForm
            main.Show()
            AddThrough(main, "btAddAutoCorrection", "btOK", "tbErrorToBeCorrected", "teh", "tbCorrection", "the")
            AddThrough(main, "btAddAutoCorrection", "btOK", "tbErrorToBeCorrected", "recieve", "tbCorrection", "receive")
            ' A blank correction here and a blank error below each fail the handler's non-empty
            ' check.
            AddThrough(main, "btAddAutoCorrection", "btOK", "tbErrorToBeCorrected", "adress", "tbCorrection", " ")
            AddThrough(main, "btAddAutoCorrection", "btOK", "tbErrorToBeCorrected", "", "tbCorrection", "which")
            AddThrough(main, "btAddAutoCorrection", "btCancel", "tbErrorToBeCorrected", "wich", "tbCorrection", "which")
            ' Only the two confirmed, complete pairs remain, in the order they were added.
            Assert.Equal({"teh -> the", "recieve -> receive"}, Items(main, "lbAutoCorrections"))
        End Using
    End Sub

End Class
