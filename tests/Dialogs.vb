''' <summary>
''' Answers every message box that the game opens on the test's thread, and keeps its text, so that
''' no test waits on a dialog. Mono's message box keeps its text in the private field msgbox_text.
''' </summary>
Friend Class Dialogs
    Implements IDisposable

    Public ReadOnly Texts As New List(Of String)
    Public Answer As DialogResult = DialogResult.Yes
    Private WithEvents Clock As New Timer With {.Interval = 10, .Enabled = True}

    Private Sub Clock_Tick(sender As Object, e As EventArgs) Handles Clock.Tick
        For Each box As Form In Application.OpenForms
            Dim text = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            If text IsNot Nothing AndAlso box.DialogResult = DialogResult.None Then
                Texts.Add(text.GetValue(box))
                box.DialogResult = Answer
                Exit For
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Clock.Dispose()
    End Sub
End Class
