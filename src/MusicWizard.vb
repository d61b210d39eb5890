''' <summary>
''' Builds a text music script in CodeBox: buttons insert space-separated tokens such as
''' "C#:&lt;length&gt;", "O:&lt;n&gt;", "V:&lt;n&gt;" and "TEMPO:&lt;n&gt;" at the caret. The length
''' buttons derive NIValue from the base value in qI, and every note, rest and chord token reuses
''' that NIValue text, so a length has to be chosen before the note is pressed. All insertions go
''' through Insert_Text, which pads with spaces and moves the caret past the new token. Find_Value
''' reads the octave in effect at the caret, defaulting to 4, for the octave-step and chord buttons.
''' Trackbar scroll handlers only refresh labels; a value reaches the script only when its Set
''' button is pressed.
''' </summary>
Public Class MusicWizard
    Private Sub NI003125_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NI003125.Click
        ' In VB "/" is floating-point division, so the length can be fractional: qI "64" gives 2,
        ' but "100" gives 3.125. CInt throws if qI is not numeric.
        NIValue.Text = CInt(qI.Text) / 32
    End Sub

    Private Sub NI00625_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NI00625.Click
        NIValue.Text = CInt(qI.Text) / 16
    End Sub

    Private Sub NI0125_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NI0125.Click
        NIValue.Text = CInt(qI.Text) / 8
    End Sub

    Private Sub NI025_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NI025.Click
        NIValue.Text = CInt(qI.Text) / 4
    End Sub

    Private Sub NI05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NI05.Click
        NIValue.Text = CInt(qI.Text) / 2
    End Sub

    Private Sub NI1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NI1.Click
        ' Copies qI as typed, without CInt, so "7.5" stays "7.5". The other buttons first round it
        ' with CInt to 8, using round-half-to-even.
        NIValue.Text = qI.Text
    End Sub

    Private Sub NI2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NI2.Click
        ' Integer times Integer stays an Integer: "64" gives 128.
        NIValue.Text = CInt(qI.Text) * 2
    End Sub

    Private Sub NI4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NI4.Click
        NIValue.Text = CInt(qI.Text) * 4
    End Sub

    Private Sub NI8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NI8.Click
        NIValue.Text = CInt(qI.Text) * 8
    End Sub

    Private Sub NI16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NI16.Click
        NIValue.Text = CInt(qI.Text) * 16
    End Sub

    Private Sub Insert_Text(ByVal text As String)
        Dim cursorPosition As Integer
        cursorPosition = CodeBox.SelectionStart
        ' At the start of the text there is no preceding character to check, so only a trailing
        ' space is added.
        If cursorPosition = 0 Then
            text = text + " "
        End If
        If cursorPosition > 0 Then
            If Not CodeBox.Text.Substring(cursorPosition - 1, 1).Equals(" ") Then
                text = " " + text
            End If
        End If
        ' The following character is checked only when the caret is not at the end of the text.
        If CodeBox.Text.Length > cursorPosition Then
            If Not CodeBox.Text.Substring(cursorPosition, 1).Equals(" ") Then
                text = text + " "
            End If
        End If
        ' Assigning Text resets the caret, so it is put back after the inserted text and its
        ' padding. Example: "C:4D:4" with the caret at 3 and "E:8" becomes "C:4 E:8 D:4", with the
        ' caret at 8.
        CodeBox.Text = CodeBox.Text.Insert(cursorPosition, text)
        cursorPosition = cursorPosition + text.Length
        CodeBox.SelectionStart = cursorPosition
    End Sub

    Private Sub OPlus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OPlus.Click
        Dim Octave As Integer
        ' Steps from the last "O:" before the caret, or from 4 if there is none. The value is not
        ' clamped, so stepping down from 0 inserts "O:-1".
        Octave = Find_Value("O:", 4) + 1
        Insert_Text("O:" & Octave.ToString)
    End Sub

    Private Sub OMinus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OMinus.Click
        Dim Octave As Integer
        Octave = Find_Value("O:", 4) - 1
        Insert_Text("O:" & Octave.ToString)
    End Sub

    Private Sub SetOctave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetOctave.Click
        Insert_Text("O:" & Me.Octave.Value.ToString)
    End Sub

    Private Sub Octave_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Octave.Scroll
        OctaveLabel.Text = "Octave: " & Octave.Value.ToString
    End Sub

    Private Sub Volume_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Volume.Scroll
        VolumeLabel.Text = "Volume: " & Volume.Value.ToString
    End Sub

    Private Sub SetVolume_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetVolume.Click
        Insert_Text("V:" & Volume.Value.ToString)
    End Sub

    Private Sub Tempo_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tempo.Scroll
        ' The label shows Value/10, but SetTempo writes the raw value: a Value of 1200 shows
        ' "Tempo: 120" and inserts "TEMPO:1200".
        TempoLabel.Text = "Tempo: " & Tempo.Value / 10
    End Sub

    Private Sub SetTempo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetTempo.Click
        Insert_Text("TEMPO:" & Tempo.Value.ToString)
    End Sub

    Private Sub RestButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestButton.Click
        Insert_Text("S:" & NIValue.Text)
    End Sub

    Private Sub C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C.Click
        Insert_Text("C:" & NIValue.Text)
    End Sub

    Private Sub CSharp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSharp.Click
        Insert_Text("C#:" & NIValue.Text)
    End Sub

    Private Sub D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D.Click
        Insert_Text("D:" & NIValue.Text)
    End Sub

    Private Sub DSharp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DSharp.Click
        Insert_Text("D#:" & NIValue.Text)
    End Sub

    Private Sub E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E.Click
        Insert_Text("E:" & NIValue.Text)
    End Sub

    Private Sub F_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F.Click
        Insert_Text("F:" & NIValue.Text)
    End Sub

    Private Sub FSharp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FSharp.Click
        Insert_Text("F#:" & NIValue.Text)
    End Sub

    Private Sub G_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G.Click
        Insert_Text("G:" & NIValue.Text)
    End Sub

    Private Sub GSharp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GSharp.Click
        Insert_Text("G#:" & NIValue.Text)
    End Sub

    Private Sub A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A.Click
        Insert_Text("A:" & NIValue.Text)
    End Sub

    Private Sub ASharp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ASharp.Click
        Insert_Text("A#:" & NIValue.Text)
    End Sub

    Private Sub B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B.Click
        Insert_Text("B:" & NIValue.Text)
    End Sub

    ''' <summary>
    ''' Returns the number after the last marker that lies before the caret and begins a token (at
    ''' the start of the text, or after a space or a line break), or defaultValue if
    ''' none. It reads at most two characters, so only one- or two-digit values are read; Math.Min
    ''' keeps the read inside the text. Example: "O:12 C:4" with the caret at the end gives 12.
    ''' </summary>
    Private Function Find_Value(ByVal value As String, ByVal defaultValue As Integer) As Integer
        Dim index As Integer = 0
        ' Because of the added leading space, a match at position p in beforecaret has its digits
        ' at p + value.Length in CodeBox.Text.
        Dim beforecaret As String = " " & CodeBox.Text.Substring(0, CodeBox.SelectionStart).Replace(vbLf, " ")
        If beforecaret.Contains(" " & value) Then
            index = beforecaret.LastIndexOf(" " & value) + value.Length
            Return CInt(CodeBox.Text.Substring(index, Math.Min(2, CodeBox.Text.Length - index)))
        Else
            Return defaultValue
        End If
    End Function

    ''' <summary>
    ''' Reads ChordBox as notes in rising order. It emits "NON:" for each note, then a "s:" hold
    ''' with the current length, then "NOFF:" for each note in reverse. Whenever a note is not
    ''' higher than the one before it, in notelib order, the octave rises by one from that note on.
    ''' </summary>
    Private Sub ChordButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChordButton.Click
        Dim i As Integer = 0
        Dim chordLength As Integer = ChordBox.Text.Length
        Dim IP As String = ""
        Dim OP As String = ""
        Dim newnote As String = " "
        Dim oldnote As String = " "
        ' Lookups are space-delimited, so only a single uppercase letter from C to B matches at
        ' the next check; lowercase letters, digits, spaces and a lone "#" are skipped. A note's
        ' position in the string gives its pitch order, for example IndexOf("C") = 1 and
        ' IndexOf("C#") = 3.
        Dim notelib As String = " C C# D D# E E# F F# G G# A A# B B# "
        Dim Octave As Integer = Find_Value("O:", 4)
        For i = 0 To chordLength - 1
            newnote = ChordBox.Text.Substring(i, 1)
            If notelib.Contains(" " + newnote + " ") Then
                Try
                    ' A "#" right after the letter is taken into the note. On the last character
                    ' Substring runs past the end and throws, and the empty Catch leaves the note
                    ' natural.
                    If ChordBox.Text.Substring(i + 1, 1).Equals("#") Then
                        i = i + 1
                        newnote = newnote + ChordBox.Text.Substring(i, 1)
                    End If
                Catch
                End Try
                ' oldnote starts as " ", whose index is 0, so the first note always takes the Else
                ' branch. A repeated note has an equal index and also counts as a wrap.
                If notelib.IndexOf(newnote) <= notelib.IndexOf(oldnote) Then
                    ' OP is built by prepending, so releases come in reverse order. The "O:"
                    ' written after a wrapped note's release restores the lower octave for the
                    ' earlier notes released after it.
                    OP = " NOFF:" + newnote + " " + "O:" + Octave.ToString + " " + OP
                    Octave = Octave + 1
                    IP = IP + "O:" + Octave.ToString + " NON:" + newnote + " "
                Else
                    IP = IP + "NON:" + newnote + " "
                    OP = "NOFF:" + newnote + " " + OP
                End If
                oldnote = newnote
            End If
        Next
        ' Example: ChordBox "E G C" with no earlier "O:" and NIValue "4" gives "NON:E NON:G O:5
        ' NON:C  s:4  NOFF:C O:4 NOFF:G NOFF:E ".
        Insert_Text(IP + " s:" + NIValue.Text + " " + OP)
    End Sub
End Class
