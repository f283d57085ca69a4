' Stand-in for the spell checker component behind priceform.C1Spell1 (not on this machine).
Public Class C1Spell
    Inherits System.ComponentModel.Component
    Private Shared words As WeCantSpell.Hunspell.WordList
    Private Shared loaded As Boolean
    Private ReadOnly watched As New List(Of System.Windows.Forms.Control)
    Private lastChecked As String

    ' Starts checking each word typed into control; a word not in the dictionary beeps and is traced.
    Public Sub CheckTyping(ByVal control As System.Windows.Forms.Control)
        If watched.Contains(control) Then Exit Sub
        watched.Add(control)
        AddHandler control.KeyPress, AddressOf WordTyped
        AddHandler control.Leave, AddressOf WordLeft
    End Sub

    ' The typed key is not in the text yet, so a space, punctuation or Enter ends the word before the caret.
    Private Sub WordTyped(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Char.IsLetterOrDigit(e.KeyChar) OrElse e.KeyChar = "'"c OrElse e.KeyChar = ChrW(8) Then Exit Sub
        Dim box As System.Windows.Forms.Control = DirectCast(sender, System.Windows.Forms.Control)
        Dim upTo As Integer = box.Text.Length
        If TypeOf box Is System.Windows.Forms.TextBoxBase Then upTo = DirectCast(box, System.Windows.Forms.TextBoxBase).SelectionStart
        CheckLastWord(box.Text.Substring(0, Math.Min(upTo, box.Text.Length)))
    End Sub

    ' Leaving checks the last word, unless Enter has just checked it.
    Private Sub WordLeft(ByVal sender As Object, ByVal e As EventArgs)
        Dim text As String = DirectCast(sender, System.Windows.Forms.Control).Text
        If text <> lastChecked Then CheckLastWord(text)
    End Sub

    Private Sub CheckLastWord(ByVal text As String)
        lastChecked = text
        Dim start As Integer = text.Length
        Do While start > 0 AndAlso (Char.IsLetterOrDigit(text.Chars(start - 1)) OrElse text.Chars(start - 1) = "'"c)
            start -= 1
        Loop
        Dim word As String = text.Substring(start).Trim("'"c)
        If word = "" OrElse word.IndexOfAny("0123456789".ToCharArray()) >= 0 Then Exit Sub
        If Not loaded Then
            loaded = True
            If IO.File.Exists("/usr/share/hunspell/en_US.dic") AndAlso IO.File.Exists("/usr/share/hunspell/en_US.aff") Then
                words = WeCantSpell.Hunspell.WordList.CreateFromFiles("/usr/share/hunspell/en_US.dic", "/usr/share/hunspell/en_US.aff")
            End If
        End If
        If words IsNot Nothing AndAlso Not words.Check(word) Then
            Beep()
            Trace.WriteLine("spell: not in dictionary: " & word)
        End If
    End Sub
End Class
