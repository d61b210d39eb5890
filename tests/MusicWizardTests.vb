' Drives the real MusicWizard form: finds its controls by name, clicks buttons, types into
' its text boxes and moves its sliders, then reads what the form shows.
Public Class MusicWizardTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each Fact, so every test gets its own form and
    ''' an empty code box.
    ''' </summary>
    Private ReadOnly Wizard As New MusicWizard
    ''' <summary>
    ''' The order matters to the length test: clicking these in turn shows note lengths that double
    ''' each time, from 0.125 up to 64.
    ''' </summary>
    Private Shared ReadOnly LengthButtons As String() = {"NI003125", "NI00625", "NI0125", "NI025", "NI05", "NI1", "NI2", "NI4", "NI8", "NI16"}

    Public Sub New()
        ' Controls on a form that was never shown report Visible as False, and PerformClick does
        ' nothing on them, so the form must be shown first.
        Wizard.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Wizard.Dispose()
    End Sub

    Private Function Find(ByVal name As String) As Control
        ' Passing True searches nested containers as well. If no control has the name, indexing
        ' the empty array throws, so a renamed control fails the test right here.
        Return Wizard.Controls.Find(name, True)(0)
    End Function

    Private Sub Click(ByVal ParamArray names() As String)
        For Each name As String In names
            ' PerformClick raises the button's Click handler as a user click would. The cast
            ' throws if the named control is not a Button.
            CType(Find(name), Button).PerformClick()
        Next
    End Sub

    Private Sub Slide(ByVal name As String, ByVal value As Integer)
        Dim bar As TrackBar = CType(Find(name), TrackBar)
        ' Setting Value raises ValueChanged but not Scroll.
        bar.Value = value
        ' The protected OnScroll is called through reflection to raise Scroll as a dragged slider
        ' would, so handlers on either event run.
        GetType(TrackBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(bar, {EventArgs.Empty})
    End Sub

    ' Puts the text into the code box with the caret at the given place (at the end if -1).
    Private Sub Type(ByVal text As String, Optional ByVal caret As Integer = -1)
        Dim box As TextBox = CType(Find("CodeBox"), TextBox)
        box.Text = text
        ' Buttons insert at the caret, so where it sits decides where the token lands. For
        ' example, a caret at 3 in "O:3" then a line break then "E:1" puts the token before the
        ' line break.
        box.SelectionStart = If(caret < 0, text.Length, caret)
    End Sub

    Private ReadOnly Property Code As String
        Get
            Return Find("CodeBox").Text
        End Get
    End Property

    <Fact>
    Public Sub StartShowsTheWindowWithAllItsControls()
        Assert.Equal("Visual Music Wizard", Wizard.Text)
        For Each name As String In {"C", "CSharp", "D", "DSharp", "E", "F", "FSharp", "G", "GSharp", "A", "ASharp", "B",
                                    "RestButton", "ChordButton", "ChordBox", "qI", "NIValue", "Octave", "OctaveLabel",
                                    "SetOctave", "OMinus", "OPlus", "Volume", "VolumeLabel", "SetVolume", "Tempo",
                                    "TempoLabel", "SetTempo", "CodeBox"}
            Assert.True(Find(name).Visible, name)
        Next
        For Each name As String In LengthButtons
            Assert.Equal(New Drawing.Size(30, 60), CType(Find(name), Button).Image.Size)
        Next
    End Sub

    <Fact>
    Public Sub LengthButtonsSetNoteLengthFromTheQuarterLength()
        Dim lengths As New List(Of String)
        For Each name As String In LengthButtons
            Click(name)
            lengths.Add(Find("NIValue").Text)
        Next
        Assert.Equal({"0.125", "0.25", "0.5", "1", "2", "4", "8", "16", "32", "64"}, lengths)
    End Sub

    <Fact>
    Public Sub KeysAndRestAppendPaddedTokens()
        Click("C", "CSharp", "D", "DSharp", "E", "F", "FSharp", "G", "GSharp", "A", "ASharp", "B", "RestButton")
        Assert.Equal("C:1 C#:1 D:1 D#:1 E:1 F:1 F#:1 G:1 G#:1 A:1 A#:1 B:1 S:1", Code)
    End Sub

    <Fact>
    Public Sub ChordTurnsLettersIntoNoteOnsRestAndReversedNoteOffs()
        Click("ChordButton")
        ' The default chord C E G gives note-ons in order, a rest, then note-offs in reverse
        ' order, with doubled spaces around the rest.
        Assert.Equal("NON:C NON:E NON:G  s:1 NOFF:G NOFF:E NOFF:C  ", Code)
    End Sub

    <Fact>
    Public Sub OctaveSliderSetPlusAndMinus()
        Slide("Octave", 7)
        Assert.Equal("Octave: 7", Find("OctaveLabel").Text)
        Click("SetOctave", "OPlus", "OMinus", "OMinus")
        ' SetOctave writes the slider's 7. OPlus then reads that O:7 and writes O:8, and the two
        ' OMinus clicks give 7 and then 6.
        Assert.Equal("O:7 O:8 O:7 O:6", Code)
    End Sub

    <Fact>
    Public Sub VolumeSliderAndSet()
        Slide("Volume", 55)
        Assert.Equal("Volume: 55", Find("VolumeLabel").Text)
        Click("SetVolume")
        Assert.Equal("V:55 ", Code)
    End Sub

    <Fact>
    Public Sub TempoSliderShowsATenthAndSetInsertsTheRawValue()
        Slide("Tempo", 25)
        ' The label shows the slider value divided by ten, so 25 becomes 2.5, while the token
        ' keeps the raw 25.
        Assert.Equal("Tempo: 2.5", Find("TempoLabel").Text)
        Click("SetTempo")
        Assert.Equal("TEMPO:25 ", Code)
    End Sub

    <Fact>
    Public Sub CodeBoxTypedByHandTakesInsertsAtItsCaret()
        Type("O:3" & vbCrLf & "E:1", 3)
        Click("C")
        Assert.Equal("O:3 C:1 " & vbCrLf & "E:1", Code)
    End Sub

    <Fact>
    Public Sub InsertPadsTheTokenFromItsNeighbours()
        Type("E:1", 0)
        Click("C")
        ' With the caret at 0, the token gets a trailing space and the existing text keeps its own
        ' spacing, which gives two spaces.
        Assert.Equal("C:1  E:1", Code)
        Type("C:1E:1", 3)
        Click("D")
        Assert.Equal("C:1 D:1 E:1", Code)
        Type("C:1 ")
        Click("D")
        Assert.Equal("C:1 D:1", Code)
    End Sub

    <Fact>
    Public Sub OctaveIsReadFromTheLastOctaveTokenBeforeTheCaret()
        Type("C:1 O:7", 4)
        Click("OPlus")
        ' No octave token comes before caret 4, so OPlus gives O:5. The same happens in the empty
        ' box below.
        Assert.Equal("C:1 O:5 O:7", Code)
        Type("O:12 C:4")
        Click("OPlus")
        ' A two-digit octave is read whole, so 12 becomes 13.
        Assert.Equal("O:12 C:4 O:13", Code)
        Type("C:1" & vbCrLf & "O:7")
        Click("OPlus")
        Assert.Equal("C:1" & vbCrLf & "O:7 O:8", Code)
        Type("")
        Click("SetTempo", "OPlus")
        Assert.Equal("TEMPO:10 O:5", Code)
    End Sub

    <Fact>
    Public Sub ChordWrapsOctavesEndsOnALetterAndSkipsOtherLettersAndSpaces()
        Find("ChordBox").Text = "AXC"
        Click("ChordButton")
        ' X is skipped. Moving from A up to C crosses into the next octave, so O:5 is inserted,
        ' and the note-offs step back to O:4.
        Assert.Equal("NON:A O:5 NON:C  s:1  NOFF:C O:4 NOFF:A  ", Code)
        Type("O:6 ")
        Find("ChordBox").Text = "GC#"
        Click("ChordButton")
        ' The starting octave comes from the O:6 before the caret, and C# stays one note.
        Assert.Equal("O:6 NON:G O:7 NON:C#  s:1  NOFF:C# O:6 NOFF:G ", Code)
        Type("")
        Find("ChordBox").Text = "C E G"
        Click("ChordButton")
        Assert.Equal("NON:C NON:E NON:G  s:1 NOFF:G NOFF:E NOFF:C  ", Code)
    End Sub
End Class
