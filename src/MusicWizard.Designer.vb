<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MusicWizard
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MusicWizard))
        Me.GSharp = New System.Windows.Forms.Button
        Me.FSharp = New System.Windows.Forms.Button
        Me.CSharp = New System.Windows.Forms.Button
        Me.DSharp = New System.Windows.Forms.Button
        Me.ChordBox = New System.Windows.Forms.TextBox
        Me.ChordButton = New System.Windows.Forms.Button
        Me.G = New System.Windows.Forms.Button
        Me.RestButton = New System.Windows.Forms.Button
        Me.ASharp = New System.Windows.Forms.Button
        Me.C = New System.Windows.Forms.Button
        Me.E = New System.Windows.Forms.Button
        Me.KeyBoard = New System.Windows.Forms.GroupBox
        Me.NoteContainer = New System.Windows.Forms.SplitContainer
        Me.A = New System.Windows.Forms.Button
        Me.F = New System.Windows.Forms.Button
        Me.D = New System.Windows.Forms.Button
        Me.OctaveBox = New System.Windows.Forms.GroupBox
        Me.OctaveLabel = New System.Windows.Forms.Label
        Me.Octave = New System.Windows.Forms.TrackBar
        Me.VolumeBox = New System.Windows.Forms.GroupBox
        Me.VolumeLabel = New System.Windows.Forms.Label
        Me.Volume = New System.Windows.Forms.TrackBar
        Me.TempoBox = New System.Windows.Forms.GroupBox
        Me.SetTempo = New System.Windows.Forms.Button
        Me.TempoLabel = New System.Windows.Forms.Label
        Me.Tempo = New System.Windows.Forms.TrackBar
        Me.Intervalbox = New System.Windows.Forms.GroupBox
        Me.LengthLabel = New System.Windows.Forms.Label
        Me.NIValue = New System.Windows.Forms.TextBox
        Me.NI16 = New System.Windows.Forms.Button
        Me.NI8 = New System.Windows.Forms.Button
        Me.NI4 = New System.Windows.Forms.Button
        Me.NI2 = New System.Windows.Forms.Button
        Me.NI1 = New System.Windows.Forms.Button
        Me.NI05 = New System.Windows.Forms.Button
        Me.NI025 = New System.Windows.Forms.Button
        Me.NI0125 = New System.Windows.Forms.Button
        Me.NI00625 = New System.Windows.Forms.Button
        Me.NI003125 = New System.Windows.Forms.Button
        Me.CodeBox = New System.Windows.Forms.TextBox
        Me.SetVolume = New System.Windows.Forms.Button
        Me.SetOctave = New System.Windows.Forms.Button
        Me.OMinus = New System.Windows.Forms.Button
        Me.OPlus = New System.Windows.Forms.Button
        Me.B = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.qI = New System.Windows.Forms.TextBox
        Me.KeyBoard.SuspendLayout()
        Me.NoteContainer.Panel1.SuspendLayout()
        Me.NoteContainer.Panel2.SuspendLayout()
        Me.NoteContainer.SuspendLayout()
        Me.OctaveBox.SuspendLayout()
        CType(Me.Octave, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VolumeBox.SuspendLayout()
        CType(Me.Volume, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TempoBox.SuspendLayout()
        CType(Me.Tempo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Intervalbox.SuspendLayout()
        Me.SuspendLayout()
        '
        'GSharp
        '
        Me.GSharp.BackColor = System.Drawing.Color.Black
        Me.GSharp.ForeColor = System.Drawing.Color.White
        Me.GSharp.Location = New System.Drawing.Point(251, 3)
        Me.GSharp.Name = "GSharp"
        Me.GSharp.Size = New System.Drawing.Size(25, 25)
        Me.GSharp.TabIndex = 8
        Me.GSharp.Text = "#"
        Me.GSharp.UseVisualStyleBackColor = False
        '
        'FSharp
        '
        Me.FSharp.BackColor = System.Drawing.Color.Black
        Me.FSharp.ForeColor = System.Drawing.Color.White
        Me.FSharp.Location = New System.Drawing.Point(189, 3)
        Me.FSharp.Name = "FSharp"
        Me.FSharp.Size = New System.Drawing.Size(25, 25)
        Me.FSharp.TabIndex = 6
        Me.FSharp.Text = "#"
        Me.FSharp.UseVisualStyleBackColor = False
        '
        'CSharp
        '
        Me.CSharp.BackColor = System.Drawing.Color.Black
        Me.CSharp.ForeColor = System.Drawing.Color.White
        Me.CSharp.Location = New System.Drawing.Point(34, 3)
        Me.CSharp.Name = "CSharp"
        Me.CSharp.Size = New System.Drawing.Size(25, 25)
        Me.CSharp.TabIndex = 1
        Me.CSharp.Text = "#"
        Me.CSharp.UseVisualStyleBackColor = False
        '
        'DSharp
        '
        Me.DSharp.BackColor = System.Drawing.Color.Black
        Me.DSharp.ForeColor = System.Drawing.Color.White
        Me.DSharp.Location = New System.Drawing.Point(96, 3)
        Me.DSharp.Name = "DSharp"
        Me.DSharp.Size = New System.Drawing.Size(25, 25)
        Me.DSharp.TabIndex = 2
        Me.DSharp.Text = "#"
        Me.DSharp.UseVisualStyleBackColor = False
        '
        'ChordBox
        '
        Me.ChordBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ChordBox.Location = New System.Drawing.Point(88, 6)
        Me.ChordBox.Name = "ChordBox"
        Me.ChordBox.Size = New System.Drawing.Size(29, 20)
        Me.ChordBox.TabIndex = 13
        Me.ChordBox.Text = "CEG"
        '
        'ChordButton
        '
        Me.ChordButton.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ChordButton.Location = New System.Drawing.Point(42, 3)
        Me.ChordButton.Name = "ChordButton"
        Me.ChordButton.Size = New System.Drawing.Size(43, 25)
        Me.ChordButton.TabIndex = 12
        Me.ChordButton.Text = "Chord"
        Me.ChordButton.UseVisualStyleBackColor = False
        '
        'G
        '
        Me.G.BackColor = System.Drawing.Color.White
        Me.G.Location = New System.Drawing.Point(220, 3)
        Me.G.Name = "G"
        Me.G.Size = New System.Drawing.Size(25, 25)
        Me.G.TabIndex = 7
        Me.G.Text = "G"
        Me.G.UseVisualStyleBackColor = False
        '
        'RestButton
        '
        Me.RestButton.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.RestButton.Location = New System.Drawing.Point(3, 3)
        Me.RestButton.Name = "RestButton"
        Me.RestButton.Size = New System.Drawing.Size(37, 25)
        Me.RestButton.TabIndex = 11
        Me.RestButton.Text = "Rest"
        Me.RestButton.UseVisualStyleBackColor = False
        '
        'ASharp
        '
        Me.ASharp.BackColor = System.Drawing.Color.Black
        Me.ASharp.ForeColor = System.Drawing.Color.White
        Me.ASharp.Location = New System.Drawing.Point(313, 3)
        Me.ASharp.Name = "ASharp"
        Me.ASharp.Size = New System.Drawing.Size(25, 25)
        Me.ASharp.TabIndex = 10
        Me.ASharp.Text = "#"
        Me.ASharp.UseVisualStyleBackColor = False
        '
        'C
        '
        Me.C.BackColor = System.Drawing.Color.White
        Me.C.Location = New System.Drawing.Point(3, 3)
        Me.C.Name = "C"
        Me.C.Size = New System.Drawing.Size(25, 25)
        Me.C.TabIndex = 0
        Me.C.Text = "C"
        Me.C.UseVisualStyleBackColor = False
        '
        'E
        '
        Me.E.BackColor = System.Drawing.Color.White
        Me.E.Location = New System.Drawing.Point(127, 3)
        Me.E.Name = "E"
        Me.E.Size = New System.Drawing.Size(25, 25)
        Me.E.TabIndex = 4
        Me.E.Text = "E"
        Me.E.UseVisualStyleBackColor = False
        '
        'KeyBoard
        '
        Me.KeyBoard.Controls.Add(Me.NoteContainer)
        Me.KeyBoard.Location = New System.Drawing.Point(2, 2)
        Me.KeyBoard.Name = "KeyBoard"
        Me.KeyBoard.Size = New System.Drawing.Size(500, 50)
        Me.KeyBoard.TabIndex = 1
        Me.KeyBoard.TabStop = False
        Me.KeyBoard.Text = "KeyBoard"
        '
        'NoteContainer
        '
        Me.NoteContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NoteContainer.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.NoteContainer.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.NoteContainer.IsSplitterFixed = True
        Me.NoteContainer.Location = New System.Drawing.Point(3, 16)
        Me.NoteContainer.Name = "NoteContainer"
        '
        'NoteContainer.Panel1
        '
        Me.NoteContainer.Panel1.Controls.Add(Me.B)
        Me.NoteContainer.Panel1.Controls.Add(Me.ASharp)
        Me.NoteContainer.Panel1.Controls.Add(Me.C)
        Me.NoteContainer.Panel1.Controls.Add(Me.E)
        Me.NoteContainer.Panel1.Controls.Add(Me.A)
        Me.NoteContainer.Panel1.Controls.Add(Me.F)
        Me.NoteContainer.Panel1.Controls.Add(Me.D)
        Me.NoteContainer.Panel1.Controls.Add(Me.GSharp)
        Me.NoteContainer.Panel1.Controls.Add(Me.FSharp)
        Me.NoteContainer.Panel1.Controls.Add(Me.CSharp)
        Me.NoteContainer.Panel1.Controls.Add(Me.DSharp)
        Me.NoteContainer.Panel1.Controls.Add(Me.G)
        '
        'NoteContainer.Panel2
        '
        Me.NoteContainer.Panel2.Controls.Add(Me.ChordBox)
        Me.NoteContainer.Panel2.Controls.Add(Me.ChordButton)
        Me.NoteContainer.Panel2.Controls.Add(Me.RestButton)
        Me.NoteContainer.Size = New System.Drawing.Size(494, 31)
        Me.NoteContainer.SplitterDistance = 373
        Me.NoteContainer.SplitterWidth = 1
        Me.NoteContainer.TabIndex = 0
        '
        'A
        '
        Me.A.BackColor = System.Drawing.Color.White
        Me.A.Location = New System.Drawing.Point(282, 3)
        Me.A.Name = "A"
        Me.A.Size = New System.Drawing.Size(25, 25)
        Me.A.TabIndex = 9
        Me.A.Text = "A"
        Me.A.UseVisualStyleBackColor = False
        '
        'F
        '
        Me.F.BackColor = System.Drawing.Color.White
        Me.F.Location = New System.Drawing.Point(158, 3)
        Me.F.Name = "F"
        Me.F.Size = New System.Drawing.Size(25, 25)
        Me.F.TabIndex = 5
        Me.F.Text = "F"
        Me.F.UseVisualStyleBackColor = False
        '
        'D
        '
        Me.D.BackColor = System.Drawing.Color.White
        Me.D.Location = New System.Drawing.Point(65, 3)
        Me.D.Name = "D"
        Me.D.Size = New System.Drawing.Size(25, 25)
        Me.D.TabIndex = 3
        Me.D.Text = "D"
        Me.D.UseVisualStyleBackColor = False
        '
        'OctaveBox
        '
        Me.OctaveBox.Controls.Add(Me.OPlus)
        Me.OctaveBox.Controls.Add(Me.OMinus)
        Me.OctaveBox.Controls.Add(Me.SetOctave)
        Me.OctaveBox.Controls.Add(Me.OctaveLabel)
        Me.OctaveBox.Controls.Add(Me.Octave)
        Me.OctaveBox.Location = New System.Drawing.Point(2, 156)
        Me.OctaveBox.Name = "OctaveBox"
        Me.OctaveBox.Size = New System.Drawing.Size(500, 96)
        Me.OctaveBox.TabIndex = 2
        Me.OctaveBox.TabStop = False
        Me.OctaveBox.Text = "Octave"
        '
        'OctaveLabel
        '
        Me.OctaveLabel.Location = New System.Drawing.Point(10, 68)
        Me.OctaveLabel.Name = "OctaveLabel"
        Me.OctaveLabel.Size = New System.Drawing.Size(317, 23)
        Me.OctaveLabel.TabIndex = 1
        Me.OctaveLabel.Text = "Octave: 4"
        Me.OctaveLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OctaveLabel.UseMnemonic = False
        '
        'Octave
        '
        Me.Octave.Location = New System.Drawing.Point(3, 20)
        Me.Octave.Maximum = 13
        Me.Octave.Name = "Octave"
        Me.Octave.Size = New System.Drawing.Size(494, 45)
        Me.Octave.TabIndex = 0
        Me.Octave.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.Octave.Value = 4
        '
        'VolumeBox
        '
        Me.VolumeBox.Controls.Add(Me.SetVolume)
        Me.VolumeBox.Controls.Add(Me.VolumeLabel)
        Me.VolumeBox.Controls.Add(Me.Volume)
        Me.VolumeBox.Location = New System.Drawing.Point(2, 258)
        Me.VolumeBox.Name = "VolumeBox"
        Me.VolumeBox.Size = New System.Drawing.Size(500, 96)
        Me.VolumeBox.TabIndex = 3
        Me.VolumeBox.TabStop = False
        Me.VolumeBox.Text = "Volume"
        '
        'VolumeLabel
        '
        Me.VolumeLabel.Location = New System.Drawing.Point(10, 68)
        Me.VolumeLabel.Name = "VolumeLabel"
        Me.VolumeLabel.Size = New System.Drawing.Size(428, 23)
        Me.VolumeLabel.TabIndex = 1
        Me.VolumeLabel.Text = "Volume: 80"
        Me.VolumeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VolumeLabel.UseMnemonic = False
        '
        'Volume
        '
        Me.Volume.LargeChange = 10
        Me.Volume.Location = New System.Drawing.Point(3, 20)
        Me.Volume.Maximum = 100
        Me.Volume.Name = "Volume"
        Me.Volume.Size = New System.Drawing.Size(494, 45)
        Me.Volume.TabIndex = 0
        Me.Volume.TickFrequency = 5
        Me.Volume.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.Volume.Value = 80
        '
        'TempoBox
        '
        Me.TempoBox.Controls.Add(Me.SetTempo)
        Me.TempoBox.Controls.Add(Me.TempoLabel)
        Me.TempoBox.Controls.Add(Me.Tempo)
        Me.TempoBox.Location = New System.Drawing.Point(2, 360)
        Me.TempoBox.Name = "TempoBox"
        Me.TempoBox.Size = New System.Drawing.Size(500, 96)
        Me.TempoBox.TabIndex = 4
        Me.TempoBox.TabStop = False
        Me.TempoBox.Text = "Tempo"
        '
        'SetTempo
        '
        Me.SetTempo.Location = New System.Drawing.Point(444, 67)
        Me.SetTempo.Name = "SetTempo"
        Me.SetTempo.Size = New System.Drawing.Size(50, 23)
        Me.SetTempo.TabIndex = 4
        Me.SetTempo.Text = "Set"
        Me.SetTempo.UseVisualStyleBackColor = True
        '
        'TempoLabel
        '
        Me.TempoLabel.Location = New System.Drawing.Point(10, 67)
        Me.TempoLabel.Name = "TempoLabel"
        Me.TempoLabel.Size = New System.Drawing.Size(428, 23)
        Me.TempoLabel.TabIndex = 3
        Me.TempoLabel.Text = "Tempo: 1"
        Me.TempoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TempoLabel.UseMnemonic = False
        '
        'Tempo
        '
        Me.Tempo.Cursor = System.Windows.Forms.Cursors.Default
        Me.Tempo.LargeChange = 10
        Me.Tempo.Location = New System.Drawing.Point(3, 19)
        Me.Tempo.Maximum = 100
        Me.Tempo.Name = "Tempo"
        Me.Tempo.Size = New System.Drawing.Size(494, 45)
        Me.Tempo.TabIndex = 2
        Me.Tempo.TickFrequency = 5
        Me.Tempo.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.Tempo.Value = 10
        '
        'Intervalbox
        '
        Me.Intervalbox.Controls.Add(Me.qI)
        Me.Intervalbox.Controls.Add(Me.Label1)
        Me.Intervalbox.Controls.Add(Me.LengthLabel)
        Me.Intervalbox.Controls.Add(Me.NIValue)
        Me.Intervalbox.Controls.Add(Me.NI16)
        Me.Intervalbox.Controls.Add(Me.NI8)
        Me.Intervalbox.Controls.Add(Me.NI4)
        Me.Intervalbox.Controls.Add(Me.NI2)
        Me.Intervalbox.Controls.Add(Me.NI1)
        Me.Intervalbox.Controls.Add(Me.NI05)
        Me.Intervalbox.Controls.Add(Me.NI025)
        Me.Intervalbox.Controls.Add(Me.NI0125)
        Me.Intervalbox.Controls.Add(Me.NI00625)
        Me.Intervalbox.Controls.Add(Me.NI003125)
        Me.Intervalbox.Location = New System.Drawing.Point(2, 59)
        Me.Intervalbox.Name = "Intervalbox"
        Me.Intervalbox.Size = New System.Drawing.Size(500, 91)
        Me.Intervalbox.TabIndex = 5
        Me.Intervalbox.TabStop = False
        Me.Intervalbox.Text = "Note Interval"
        '
        'LengthLabel
        '
        Me.LengthLabel.Location = New System.Drawing.Point(372, 57)
        Me.LengthLabel.Name = "LengthLabel"
        Me.LengthLabel.Size = New System.Drawing.Size(66, 20)
        Me.LengthLabel.TabIndex = 11
        Me.LengthLabel.Text = "Note Length"
        Me.LengthLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NIValue
        '
        Me.NIValue.Location = New System.Drawing.Point(444, 58)
        Me.NIValue.Name = "NIValue"
        Me.NIValue.Size = New System.Drawing.Size(53, 20)
        Me.NIValue.TabIndex = 10
        Me.NIValue.Text = "1"
        Me.NIValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NI16
        '
        Me.NI16.Image = CType(resources.GetObject("NI16.Image"), System.Drawing.Image)
        Me.NI16.Location = New System.Drawing.Point(330, 19)
        Me.NI16.Name = "NI16"
        Me.NI16.Size = New System.Drawing.Size(30, 60)
        Me.NI16.TabIndex = 9
        Me.NI16.UseVisualStyleBackColor = True
        '
        'NI8
        '
        Me.NI8.Image = CType(resources.GetObject("NI8.Image"), System.Drawing.Image)
        Me.NI8.Location = New System.Drawing.Point(294, 19)
        Me.NI8.Name = "NI8"
        Me.NI8.Size = New System.Drawing.Size(30, 60)
        Me.NI8.TabIndex = 8
        Me.NI8.UseVisualStyleBackColor = True
        '
        'NI4
        '
        Me.NI4.Image = CType(resources.GetObject("NI4.Image"), System.Drawing.Image)
        Me.NI4.Location = New System.Drawing.Point(258, 19)
        Me.NI4.Name = "NI4"
        Me.NI4.Size = New System.Drawing.Size(30, 60)
        Me.NI4.TabIndex = 7
        Me.NI4.UseVisualStyleBackColor = True
        '
        'NI2
        '
        Me.NI2.Image = CType(resources.GetObject("NI2.Image"), System.Drawing.Image)
        Me.NI2.Location = New System.Drawing.Point(222, 19)
        Me.NI2.Name = "NI2"
        Me.NI2.Size = New System.Drawing.Size(30, 60)
        Me.NI2.TabIndex = 6
        Me.NI2.UseVisualStyleBackColor = True
        '
        'NI1
        '
        Me.NI1.Image = CType(resources.GetObject("NI1.Image"), System.Drawing.Image)
        Me.NI1.Location = New System.Drawing.Point(186, 19)
        Me.NI1.Name = "NI1"
        Me.NI1.Size = New System.Drawing.Size(30, 60)
        Me.NI1.TabIndex = 5
        Me.NI1.UseVisualStyleBackColor = True
        '
        'NI05
        '
        Me.NI05.Image = CType(resources.GetObject("NI05.Image"), System.Drawing.Image)
        Me.NI05.Location = New System.Drawing.Point(150, 19)
        Me.NI05.Name = "NI05"
        Me.NI05.Size = New System.Drawing.Size(30, 60)
        Me.NI05.TabIndex = 4
        Me.NI05.UseVisualStyleBackColor = True
        '
        'NI025
        '
        Me.NI025.Image = CType(resources.GetObject("NI025.Image"), System.Drawing.Image)
        Me.NI025.Location = New System.Drawing.Point(114, 19)
        Me.NI025.Name = "NI025"
        Me.NI025.Size = New System.Drawing.Size(30, 60)
        Me.NI025.TabIndex = 3
        Me.NI025.UseVisualStyleBackColor = True
        '
        'NI0125
        '
        Me.NI0125.Image = CType(resources.GetObject("NI0125.Image"), System.Drawing.Image)
        Me.NI0125.Location = New System.Drawing.Point(78, 19)
        Me.NI0125.Name = "NI0125"
        Me.NI0125.Size = New System.Drawing.Size(30, 60)
        Me.NI0125.TabIndex = 2
        Me.NI0125.UseVisualStyleBackColor = True
        '
        'NI00625
        '
        Me.NI00625.Image = CType(resources.GetObject("NI00625.Image"), System.Drawing.Image)
        Me.NI00625.Location = New System.Drawing.Point(42, 19)
        Me.NI00625.Name = "NI00625"
        Me.NI00625.Size = New System.Drawing.Size(30, 60)
        Me.NI00625.TabIndex = 1
        Me.NI00625.UseVisualStyleBackColor = True
        '
        'NI003125
        '
        Me.NI003125.Image = CType(resources.GetObject("NI003125.Image"), System.Drawing.Image)
        Me.NI003125.Location = New System.Drawing.Point(6, 19)
        Me.NI003125.Name = "NI003125"
        Me.NI003125.Size = New System.Drawing.Size(30, 60)
        Me.NI003125.TabIndex = 0
        Me.NI003125.UseVisualStyleBackColor = True
        '
        'CodeBox
        '
        Me.CodeBox.AcceptsReturn = True
        Me.CodeBox.AcceptsTab = True
        Me.CodeBox.AllowDrop = True
        Me.CodeBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CodeBox.HideSelection = False
        Me.CodeBox.Location = New System.Drawing.Point(2, 462)
        Me.CodeBox.Multiline = True
        Me.CodeBox.Name = "CodeBox"
        Me.CodeBox.Size = New System.Drawing.Size(500, 182)
        Me.CodeBox.TabIndex = 6
        '
        'SetVolume
        '
        Me.SetVolume.Location = New System.Drawing.Point(444, 67)
        Me.SetVolume.Name = "SetVolume"
        Me.SetVolume.Size = New System.Drawing.Size(50, 23)
        Me.SetVolume.TabIndex = 5
        Me.SetVolume.Text = "Set"
        Me.SetVolume.UseVisualStyleBackColor = True
        '
        'SetOctave
        '
        Me.SetOctave.Location = New System.Drawing.Point(388, 67)
        Me.SetOctave.Name = "SetOctave"
        Me.SetOctave.Size = New System.Drawing.Size(50, 23)
        Me.SetOctave.TabIndex = 6
        Me.SetOctave.Text = "Set"
        Me.SetOctave.UseVisualStyleBackColor = True
        '
        'OMinus
        '
        Me.OMinus.Location = New System.Drawing.Point(333, 67)
        Me.OMinus.Name = "OMinus"
        Me.OMinus.Size = New System.Drawing.Size(50, 23)
        Me.OMinus.TabIndex = 7
        Me.OMinus.Text = "-"
        Me.OMinus.UseVisualStyleBackColor = True
        '
        'OPlus
        '
        Me.OPlus.Location = New System.Drawing.Point(444, 67)
        Me.OPlus.Name = "OPlus"
        Me.OPlus.Size = New System.Drawing.Size(50, 23)
        Me.OPlus.TabIndex = 8
        Me.OPlus.Text = "+"
        Me.OPlus.UseVisualStyleBackColor = True
        '
        'B
        '
        Me.B.BackColor = System.Drawing.Color.White
        Me.B.Location = New System.Drawing.Point(344, 3)
        Me.B.Name = "B"
        Me.B.Size = New System.Drawing.Size(25, 25)
        Me.B.TabIndex = 11
        Me.B.Text = "B"
        Me.B.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(372, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 20)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "1/4 Length"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'qI
        '
        Me.qI.Location = New System.Drawing.Point(444, 28)
        Me.qI.Name = "qI"
        Me.qI.Size = New System.Drawing.Size(53, 20)
        Me.qI.TabIndex = 13
        Me.qI.Text = "4"
        Me.qI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MusicWizard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(504, 646)
        Me.Controls.Add(Me.CodeBox)
        Me.Controls.Add(Me.Intervalbox)
        Me.Controls.Add(Me.TempoBox)
        Me.Controls.Add(Me.VolumeBox)
        Me.Controls.Add(Me.OctaveBox)
        Me.Controls.Add(Me.KeyBoard)
        Me.Name = "MusicWizard"
        Me.Text = "Visual Music Wizard"
        Me.KeyBoard.ResumeLayout(False)
        Me.NoteContainer.Panel1.ResumeLayout(False)
        Me.NoteContainer.Panel2.ResumeLayout(False)
        Me.NoteContainer.Panel2.PerformLayout()
        Me.NoteContainer.ResumeLayout(False)
        Me.OctaveBox.ResumeLayout(False)
        Me.OctaveBox.PerformLayout()
        CType(Me.Octave, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VolumeBox.ResumeLayout(False)
        Me.VolumeBox.PerformLayout()
        CType(Me.Volume, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TempoBox.ResumeLayout(False)
        Me.TempoBox.PerformLayout()
        CType(Me.Tempo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Intervalbox.ResumeLayout(False)
        Me.Intervalbox.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GSharp As System.Windows.Forms.Button
    Friend WithEvents FSharp As System.Windows.Forms.Button
    Friend WithEvents CSharp As System.Windows.Forms.Button
    Friend WithEvents DSharp As System.Windows.Forms.Button
    Friend WithEvents ChordBox As System.Windows.Forms.TextBox
    Friend WithEvents ChordButton As System.Windows.Forms.Button
    Friend WithEvents G As System.Windows.Forms.Button
    Friend WithEvents RestButton As System.Windows.Forms.Button
    Friend WithEvents ASharp As System.Windows.Forms.Button
    Friend WithEvents C As System.Windows.Forms.Button
    Friend WithEvents E As System.Windows.Forms.Button
    Friend WithEvents KeyBoard As System.Windows.Forms.GroupBox
    Friend WithEvents NoteContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents A As System.Windows.Forms.Button
    Friend WithEvents F As System.Windows.Forms.Button
    Friend WithEvents D As System.Windows.Forms.Button
    Friend WithEvents OctaveBox As System.Windows.Forms.GroupBox
    Friend WithEvents Octave As System.Windows.Forms.TrackBar
    Friend WithEvents OctaveLabel As System.Windows.Forms.Label
    Friend WithEvents VolumeBox As System.Windows.Forms.GroupBox
    Friend WithEvents VolumeLabel As System.Windows.Forms.Label
    Friend WithEvents Volume As System.Windows.Forms.TrackBar
    Friend WithEvents TempoBox As System.Windows.Forms.GroupBox
    Friend WithEvents TempoLabel As System.Windows.Forms.Label
    Friend WithEvents Tempo As System.Windows.Forms.TrackBar
    Friend WithEvents SetTempo As System.Windows.Forms.Button
    Friend WithEvents Intervalbox As System.Windows.Forms.GroupBox
    Friend WithEvents NI003125 As System.Windows.Forms.Button
    Friend WithEvents NI4 As System.Windows.Forms.Button
    Friend WithEvents NI2 As System.Windows.Forms.Button
    Friend WithEvents NI1 As System.Windows.Forms.Button
    Friend WithEvents NI05 As System.Windows.Forms.Button
    Friend WithEvents NI025 As System.Windows.Forms.Button
    Friend WithEvents NI0125 As System.Windows.Forms.Button
    Friend WithEvents NI00625 As System.Windows.Forms.Button
    Friend WithEvents LengthLabel As System.Windows.Forms.Label
    Friend WithEvents NIValue As System.Windows.Forms.TextBox
    Friend WithEvents NI16 As System.Windows.Forms.Button
    Friend WithEvents NI8 As System.Windows.Forms.Button
    Friend WithEvents CodeBox As System.Windows.Forms.TextBox
    Friend WithEvents OPlus As System.Windows.Forms.Button
    Friend WithEvents OMinus As System.Windows.Forms.Button
    Friend WithEvents SetOctave As System.Windows.Forms.Button
    Friend WithEvents SetVolume As System.Windows.Forms.Button
    Friend WithEvents B As System.Windows.Forms.Button
    Friend WithEvents qI As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
