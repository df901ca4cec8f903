Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes a one-second 8 kHz 8-bit stereo test file beside the executable, with 500 Hz on the
    ''' left and 800 Hz on the right.
    ''' </summary>
    Private Sub btnSinusStereo8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSinusStereo8.Click
        Dim i
        Dim Sinus As Double
        Dim valeur As Byte
        Dim DeltaL As Double
        Dim DeltaR As Double

        ' sauvegarde de 8KHz 8 bits stereo signal total de 2 canaux sinus 
        Dim voiceL As Integer = 500 '500Hz
        Dim voiceR As Integer = 800 '800Hz
        '*********************************************************
        'C'est ici que l'on personnalise le fichier WAVE
        '*********************************************************
        'taille de l'echantillonnage = 8 bits par echantillon
        Dim iBitPerSample As Short = 8
        'Nombre de canaux: 2 (stereo)
        Dim iNumChannels As Short = 2
        'fréquence d'échantillonage 8000 échantillons sont reconstruits par seconde
        Dim iSampleRate As Integer = 8000
        'le son dure une seconde
        Dim iDuree As Integer = 1
        '*********************************************************
        '---------------------------------------------------------
        'Ajout de l'entete WAVE sur 44 octets au debut du fichiers
        '---------------------------------------------------------
        'Creation des variables de l'entete WAVE
        'Pour plus d'infos voir http://www.jsresources.org/faq_audio.html#raw_audio
        '*********************************************************
        'Reference: http://www.liquisearch.com/wav
        '- Fichier WAV 44 octets =================================
        'ChunkID As String = "RIFF" 'identification par le logiciel WAVE
        'ChunkLen As Integer 'taille du fichier-8
        'Format As String= "WAVE" 'Flag du format des infos de l'entete WAVE
        'Subchunk1ID As String = "fmt " 'autre flag
        'Subchunk1Len As Integer '16 (pcm) 
        'AudioFormat As Short '1 est pcm
        'NumChannels As Short '1 (mono) 2 (stereo)
        'SampleRate As Integer '(Frequence d'échantillonage)
        'ByteRate As Integer 'ByteRate = Channels * SampleRate * BitsPerSample / 8 
        'BlockAlign As Short 'takes bits and channels and bytes into account
        'BitsPerSample As Short 'There are 8bits, 16bits...
        'Subchunk2ID As String = "data" 'identification: la partie "données" commence
        'Subchunk2len As Integer 'taille du bloc de données
        '*********************************************************
        Dim ChunkID As String = "RIFF"
        Dim Format As String = "WAVE"
        Dim Subchunk1ID As String = "fmt "
        Dim Subchunk1Len As Integer = 16 'PCM
        Dim AudioFormat As Short = 1
        Dim NumChannels As Short = iNumChannels
        Dim SampleRate As Integer = iSampleRate
        ' The / operator yields a Double, so 8 / 8 = 1.0, and the product 2 × 8000 × 1 = 16000 is
        ' converted back to Integer.
        Dim ByteRate As Integer = iNumChannels * iSampleRate * (iBitPerSample / 8)
        Dim BlockAlign As Short = iNumChannels * (iBitPerSample / 8)
        Dim BitsPerSample As Short = iBitPerSample
        Dim Subchunk2ID As String = "data"
        Dim Subchunk2Len As Integer = iNumChannels * (iBitPerSample / 8) * iSampleRate * iDuree
        Dim tempsDeReproduction As Integer = Subchunk2Len / ByteRate
        ' The RIFF length leaves out the 8 bytes of "RIFF" and this field, so it is the data
        ' length plus 36: 16000 + 36 = 16036 here.
        Dim ChunkLen As Integer = Subchunk2Len + 44 - 8
        Dim fs As Integer
        Dim fileNameStereoFile8bits As String

        fileNameStereoFile8bits = Application.StartupPath & "\SinusStereo8.wav"

        'effacement d'un ficher s'il existe déjà
        If Dir(fileNameStereoFile8bits) <> "" Then Kill(fileNameStereoFile8bits)

        '=========================================================
        'Sauvegarde d'un signal sinusoidal en evitant l'amplification
        '=========================================================
        fs = FreeFile()
        FileOpen(fs, fileNameStereoFile8bits, OpenMode.Binary)

        ' Fields go out in the order WAV readers expect them. Each Integer takes 4 bytes and each
        ' Short 2 bytes, little-endian, so changing a field's type shifts every later offset.
        FilePut(fs, ChunkID)
        FilePut(fs, ChunkLen)
        FilePut(fs, Format)
        FilePut(fs, Subchunk1ID)
        FilePut(fs, Subchunk1Len)
        FilePut(fs, AudioFormat)
        FilePut(fs, NumChannels)
        FilePut(fs, SampleRate)
        FilePut(fs, ByteRate)
        FilePut(fs, BlockAlign)
        FilePut(fs, BitsPerSample)
        FilePut(fs, Subchunk2ID)
        FilePut(fs, Subchunk2Len)

        'Remplissage du tampon audio avec un signal sinusoidal
        Dim IndexMax
        ' 8000 frames of two bytes each give 16000 bytes, which must equal Subchunk2Len for the
        ' header to match the data.
        IndexMax = SampleRate * iDuree ' nombre d'échantillons par canal
        ' Phase step per sample in radians: 6.28 × 500 / 8000 = 0.3925.
        DeltaL = 6.28 * voiceL / iSampleRate ' delta = 2*Pi/(SampleRate)
        DeltaR = 6.28 * voiceR / iSampleRate
        ' pour emission sur 8 bits non signes, pas d'amplification != 0 et pas plus de 255
        For i = 0 To IndexMax - 1
            Sinus = 127 * Math.Sin(i * DeltaL) ' on amplitifie la valeur de -127 a 127
            ' Stays within 0 to 254. A value outside 0 to 255 would make the Byte conversion throw
            ' OverflowException.
            valeur = Sinus + 127 ' pour avoir une valeur positive de 0 a 254 comme Byte
            ' A left sample then a right sample form one frame, so swapping the writes swaps the
            ' channels.
            FilePut(fs, valeur)
            Sinus = 127 * Math.Sin(i * DeltaR) ' on amplitifie la valeur de -127 a 127
            valeur = Sinus + 127 ' pour avoir une valeur positive de 0 a 254 comme Byte
            FilePut(fs, valeur)
        Next

        FileClose(fs)
        MsgBox(fileNameStereoFile8bits & " is saved, duration = " & tempsDeReproduction)
    End Sub

    ''' <summary>
    ''' Writes a one-second 44.1 kHz 16-bit mono test file at 440 Hz beside the executable.
    ''' </summary>
    Private Sub btnSinusMono16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSinusMono16.Click
        Dim i
        Dim Sinus As Double
        Dim valeur As Short
        'sauvegarde de 44.1KHz 16 bits signal mono sinus 
        Dim voice As Integer = 440 '440Hz
        '*********************************************************
        'C'est ici que l'on personnalise le fichier WAVE
        '*********************************************************
        'taille de l'echantillonnage = 16 bits par echantillon
        Dim iBitPerSample As Short = 16
        'Nombre de canaux: 1 (mono)
        Dim iNumChannels As Short = 1
        'fréquence d'échantillonage 44100 échantillons sont reconstruits par seconde
        Dim iSampleRate As Integer = 44100
        'le son dure une seconde
        Dim iDuree As Integer = 1
        '*********************************************************
        '---------------------------------------------------------
        'Ajout de l'entete WAVE sur 44 octets au debut du fichiers
        '---------------------------------------------------------
        'Creation des variables de l'entete WAVE
        'Pour plus d'infos voir http://www.jsresources.org/faq_audio.html#raw_audio
        '*********************************************************
        'Reference: http://www.liquisearch.com/wav
        '- Fichier WAV 44 octets =================================
        'ChunkID As String = "RIFF" 'identification par le logiciel WAVE
        'ChunkLen As Integer 'taille du fichier-8
        'Format As String= "WAVE" 'Flag du format des infos de l'entete WAVE
        'Subchunk1ID As String = "fmt " 'autre flag
        'Subchunk1Len As Integer '16 (pcm) 
        'AudioFormat As Short '1 est pcm
        'NumChannels As Short '1 (mono) 2 (stereo)
        'SampleRate As Integer '(Frequence d'échantillonage)
        'ByteRate As Integer 'ByteRate = Channels * SampleRate * BitsPerSample / 8 
        'BlockAlign As Short 'takes bits and channels and bytes into account
        'BitsPerSample As Short 'There are 8bits, 16bits...
        'Subchunk2ID As String = "data" 'identification: la partie "données" commence
        'Subchunk2len As Integer 'taille du bloc de données
        '*********************************************************
        Dim ChunkID As String = "RIFF"
        Dim Format As String = "WAVE"
        Dim Subchunk1ID As String = "fmt "
        Dim Subchunk1Len As Integer = 16 'PCM
        Dim AudioFormat As Short = 1
        Dim NumChannels As Short = iNumChannels
        Dim SampleRate As Integer = iSampleRate
        Dim ByteRate As Integer = iNumChannels * iSampleRate * (iBitPerSample / 8)
        Dim BlockAlign As Short = iNumChannels * (iBitPerSample / 8)
        Dim BitsPerSample As Short = iBitPerSample
        Dim Subchunk2ID As String = "data"
        Dim Subchunk2Len As Integer = iNumChannels * (iBitPerSample / 8) * iSampleRate * iDuree
        Dim tempsDeReproduction As Integer = Subchunk2Len / ByteRate
        Dim ChunkLen As Integer = Subchunk2Len + 44 - 8
        Dim fs As Integer
        Dim fileNameMonoFile16bits As String

        fileNameMonoFile16bits = Application.StartupPath & "\SinusMono16.wav"

        'effacement d'un ficher s'il existe déjà
        If Dir(fileNameMonoFile16bits) <> "" Then Kill(fileNameMonoFile16bits)


        '=========================================================
        'Sauvegarde d'un signal sinusoidal en evitant l'amplification
        '=========================================================
        fs = FreeFile()
        FileOpen(fs, fileNameMonoFile16bits, OpenMode.Binary)

        FilePut(fs, ChunkID)
        FilePut(fs, ChunkLen)
        FilePut(fs, Format)
        FilePut(fs, Subchunk1ID)
        FilePut(fs, Subchunk1Len)
        FilePut(fs, AudioFormat)
        FilePut(fs, NumChannels)
        FilePut(fs, SampleRate)
        FilePut(fs, ByteRate)
        FilePut(fs, BlockAlign)
        FilePut(fs, BitsPerSample)
        FilePut(fs, Subchunk2ID)
        FilePut(fs, Subchunk2Len)

        'Remplissage du tampon audio avec un signal sinusoidal
        Dim IndexMax
        ' 44100 samples of two bytes give 88200 bytes, matching Subchunk2Len.
        IndexMax = SampleRate * iDuree ' nombre total d'échantillons
        ' 6.28318 × 440 / 44100 ≈ 0.06269 radians per sample.
        Dim Delta As Double = 6.28318 * voice / iSampleRate ' delta = 2*Pi/(SampleRate)

        Dim volume As Short = 7000 ' amplitude de l'onde

        For i = 0 To IndexMax - 1
            Sinus = volume * Math.Sin(i * Delta) ' on amplitfier la valeur de -volume a volume
            ' Samples span -2905 to 11095, inside the Short range.
            valeur = Sinus + 4095 ' valeur décalée de 4095
            FilePut(fs, valeur)
        Next

        FileClose(fs)
        MsgBox(fileNameMonoFile16bits & " is saved, duration = " & tempsDeReproduction)
    End Sub

    ''' <summary>
    ''' Writes a one-second 44.1 kHz 16-bit mono file mixing 440 Hz with its third harmonic at 1320
    ''' Hz.
    ''' </summary>
    Private Sub ButtonQuinteMono16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonQuinteMono16.Click
        Dim i
        Dim Sinus As Double
        Dim valeur As Short
        'sauvegarde de 44.1KHz 16 bits signal mono de 2 sinus 
        Dim voiceL As Integer = 440 '440Hz
        Dim voiceR As Integer = 1320 '1320Hz= 3fois 440Hz 
        '*********************************************************
        'C'est ici que l'on personnalise le fichier WAVE
        '*********************************************************
        'taille de l'echantillonnage = 16 bits par echantillon
        Dim iBitPerSample As Short = 16
        'Nombre de canaux: 1 (mono)
        Dim iNumChannels As Short = 1
        'fréquence d'échantillonage 44100 échantillons sont reconstruits par seconde
        Dim iSampleRate As Integer = 44100
        'le son dure une seconde
        Dim iDuree As Integer = 1
        '*********************************************************
        '---------------------------------------------------------
        'Ajout de l'entete WAVE sur 44 octets au debut du fichiers
        '---------------------------------------------------------
        'Creation des variables de l'entete WAVE
        'Pour plus d'infos voir http://www.jsresources.org/faq_audio.html#raw_audio
        '*********************************************************
        'Reference: http://www.liquisearch.com/wav
        '- Fichier WAV 44 octets =================================
        'ChunkID As String = "RIFF" 'identification par le logiciel WAVE
        'ChunkLen As Integer 'taille du fichier-8
        'Format As String= "WAVE" 'Flag du format des infos de l'entete WAVE
        'Subchunk1ID As String = "fmt " 'autre flag
        'Subchunk1Len As Integer '16 (pcm) 
        'AudioFormat As Short '1 est pcm
        'NumChannels As Short '1 (mono) 2 (stereo)
        'SampleRate As Integer '(Frequence d'échantillonage)
        'ByteRate As Integer 'ByteRate = Channels * SampleRate * BitsPerSample / 8 
        'BlockAlign As Short 'takes bits and channels and bytes into account
        'BitsPerSample As Short 'There are 8bits, 16bits...
        'Subchunk2ID As String = "data" 'identification: la partie "données" commence
        'Subchunk2len As Integer 'taille du bloc de données
        '*********************************************************
        Dim ChunkID As String = "RIFF"
        Dim Format As String = "WAVE"
        Dim Subchunk1ID As String = "fmt "
        Dim Subchunk1Len As Integer = 16 'PCM
        Dim AudioFormat As Short = 1
        Dim NumChannels As Short = iNumChannels
        Dim SampleRate As Integer = iSampleRate
        Dim ByteRate As Integer = iNumChannels * iSampleRate * (iBitPerSample / 8)
        Dim BlockAlign As Short = iNumChannels * (iBitPerSample / 8)
        Dim BitsPerSample As Short = iBitPerSample
        Dim Subchunk2ID As String = "data"
        Dim Subchunk2Len As Integer = iNumChannels * (iBitPerSample / 8) * iSampleRate * iDuree
        Dim tempsDeReproduction As Integer = Subchunk2Len / ByteRate
        Dim ChunkLen As Integer = Subchunk2Len + 44 - 8
        Dim fs As Integer
        Dim fileNameSinusQuinteMonoFile16bits As String

        fileNameSinusQuinteMonoFile16bits = Application.StartupPath & "\SinQuinteMono16.wav"

        'effacement d'un ficher s'il existe déjà
        If Dir(fileNameSinusQuinteMonoFile16bits) <> "" Then Kill(fileNameSinusQuinteMonoFile16bits)

        '=========================================================
        'Sauvegarde d'un signal sinusoidal en evitant l'amplification
        '=========================================================
        fs = FreeFile()
        FileOpen(fs, fileNameSinusQuinteMonoFile16bits, OpenMode.Binary)

        FilePut(fs, ChunkID)
        FilePut(fs, ChunkLen)
        FilePut(fs, Format)
        FilePut(fs, Subchunk1ID)
        FilePut(fs, Subchunk1Len)
        FilePut(fs, AudioFormat)
        FilePut(fs, NumChannels)
        FilePut(fs, SampleRate)
        FilePut(fs, ByteRate)
        FilePut(fs, BlockAlign)
        FilePut(fs, BitsPerSample)
        FilePut(fs, Subchunk2ID)
        FilePut(fs, Subchunk2Len)

        'Remplissage du tampon audio avec un signal sinusoidal
        Dim IndexMax
        IndexMax = SampleRate * iDuree ' nombre total d'échantillons
        Dim DeltaL As Double = 6.28318 * voiceL / iSampleRate ' delta = 2*Pi/(SampleRate) 
        Dim DeltaR As Double = 6.28318 * voiceR / iSampleRate
        Dim volume As Short = 12000 ' amplitude du 1er harmonique
        Dim volume2 As Short = 3500 ' amplitude du 2ème harmonique
        ' pour emission sur 16 bits signés, volume + volume2 pas plus de 32767
        For i = 0 To IndexMax - 1
            Sinus = (volume * Math.Sin(i * DeltaL)) + (volume2 * Math.Sin(i * DeltaR)) ' on amplitfier la valeur de -volume a volume
            ' The sum stays within ±15500. A sum beyond -32768 to 32767 would make the Short
            ' conversion throw OverflowException.
            valeur = Sinus ' on force le type Short qui accepte des valeurs de -32768 a 32767
            FilePut(fs, valeur)
        Next

        FileClose(fs)
        MsgBox(fileNameSinusQuinteMonoFile16bits & " is saved, duration = " & tempsDeReproduction)

    End Sub

    Private Sub NumMidiNoteH1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumMidiNoteH1.ValueChanged
        Create_New_Sample()
    End Sub

    ''' <summary>
    ''' Recomputes the fundamental, the file name, the harmonic frequencies and the attack and
    ''' release lengths for the note in NumMidiNoteH1.
    ''' </summary>
    Private Sub Create_New_Sample()
        Dim noteFrequency As Double
        Dim j As Object
        Dim noteOffset As Object
        Dim sampleNote As String = ""

        noteMidi = Convert.ToByte(NumMidiNoteH1.Value)
        noteOffset = noteMidi - 69
        ' Equal temperament with note 69 at freqRoot, each semitone multiplying by 2^(1/12). With
        ' freqRoot 440, note 60 gives 440 × 2^(-9/12) = 261.63. Every harmonic below builds on
        ' that unrounded value.
        noteFrequency = freqRoot * ((1.0594630943592953) ^ noteOffset)
        TBFreqH1.Text = noteFrequency.ToString

        ' Pitch class 0 is C, which agrees with note 69 being A (69 Mod 12 = 9).
        Select Case NumMidiNoteH1.Value Mod 12
            Case 0
                sampleNote = "C"
            Case 1
                sampleNote = "C#"
            Case 2
                sampleNote = "D"
            Case 3
                sampleNote = "D#"
            Case 4
                sampleNote = "E"
            Case 5
                sampleNote = "F"
            Case 6
                sampleNote = "F#"
            Case 7
                sampleNote = "G"
            Case 8
                sampleNote = "G#"
            Case 9
                sampleNote = "A"
            Case 10
                sampleNote = "A#"
            Case 11
                sampleNote = "B"
        End Select

        ' The zero prefix is fixed, so note 69 gives "069-A.wav" and note 100 gives "0100-E.wav".
        sampleName = "0" & noteMidi.ToString & "-" & sampleNote & ".wav"

        LabelFileName.Text = sampleName
        LabelFileName.Refresh()

        TBFreqH1.Text = noteFrequency
        TBFreqH2.Text = noteFrequency * harmonic(2).rank
        TBFreqH3.Text = noteFrequency * harmonic(3).rank
        TBFreqH4.Text = noteFrequency * harmonic(4).rank
        TBFreqH5.Text = noteFrequency * harmonic(5).rank
        For j = 1 To 5
            ' detune is added to the rank in hundredths, so rank 2 with detune 5 gives 2.05 ×
            ' noteFrequency.
            harmonic(j).frequency = noteFrequency * (harmonic(j).rank + harmonic(j).detune / 100)
            ' Rnd returns values in [0, 1), so modFrequency falls in [0.3, 4.3).
            harmonic(j).modFrequency = Rnd() * 4 + 0.3
        Next

        ' These read noteMidi, so they must run after it is set at the top of this method.
        compute_Attack_Length(1)
        compute_Attack_Length(2)
        compute_Attack_Length(3)
        compute_Attack_Length(4)
        compute_Attack_Length(5)
        compute_release_Length()
    End Sub

    Private Sub ButtonPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPlay.Click
        ' Play the selected file
        Try
            ' Play starts playback in the background and returns. Any exception, not only a
            ' missing file, ends in the "not found" message.
            My.Computer.Audio.Play(fullFileName)
        Catch
            MsgBox(fullFileName & " not found")
        End Try
    End Sub

    Private Sub ButtonCreateOneSample_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCreateOneSample.Click
        'Create in the selected directory the new sample wav file
        Fonctions_Audio.create_sample_44Khz_16b_mono(sampleName)
        dumpStart = 4410
    End Sub

    Private Sub ButtonCreateSampleSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCreateSampleSet.Click
        ' Create a complete sample set 
        Dim k As Byte
        Dim startKey As Byte
        Dim endKey As Byte
        Dim numIncrement As Byte

        startKey = Convert.ToByte(NumericStartKey.Value)
        endKey = Convert.ToByte(NumericEndKey.Value)
        numIncrement = Convert.ToByte(NumericIncrement.Value)
        ' The loop runs on the UI thread, so the form cannot repaint until it ends; Refresh shows
        ' "WAIT" first.
        ButtonCreateSampleSet.Text = "WAIT"
        ButtonCreateSampleSet.Refresh()

        ' A zero increment never advances k, and a startKey above endKey runs no iteration.
        For k = startKey To endKey Step numIncrement
            RTBox.Text = sampleName.ToUpper & Chr(13) & Chr(10)
            ' Setting Value raises ValueChanged, which runs Create_New_Sample and sets the
            ' sampleName and harmonic frequencies used on the next line. If k equals the current
            ' value no event fires, and the last computed values are used.
            NumMidiNoteH1.Value = k
            Fonctions_Audio.create_sample_44Khz_16b_mono(sampleName)
        Next
        ' Returns the form to note 69, which reruns Create_New_Sample through ValueChanged.
        noteMidi = 69
        NumMidiNoteH1.Value = noteMidi
        ButtonCreateSampleSet.Text = "Create SampleSet"
    End Sub

    Private Sub ButtonControlAudio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonControlAudio.Click
        Form2.Show()
        Form2.BringToFront()
    End Sub

    Private Sub ButtonControlFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonControlFile.Click
        Form3.Show()
        Form3.BringToFront()
        Form3.Refresh()
    End Sub

    ''' <summary>
    ''' Interpolates the attack duration of harmonic harm linearly between its settings for notes 36
    ''' and 96, a span of 60 semitones. With 200 at note 36 and 80 at note 96 the step is -2 per
    ''' semitone, so note 60 gets 80 - (-2 × 36) = 152. A harm outside 1 to 5 leaves the span at
    ''' zero.
    ''' </summary>
    Private Sub compute_Attack_Length(ByVal harm)
        Dim harmEnvDurationSpan As Integer
        If harm = 1 Then
            harmEnvDurationSpan = Convert.ToInt32(NumEnv1Duration96.Value - NumEnv1Duration36.Value)
        End If
        If harm = 2 Then
            harmEnvDurationSpan = Convert.ToInt32(NumEnv2Duration96.Value - NumEnv2Duration36.Value)
        End If
        If harm = 3 Then
            harmEnvDurationSpan = Convert.ToInt32(NumEnv3Duration96.Value - NumEnv3Duration36.Value)
        End If
        If harm = 4 Then
            harmEnvDurationSpan = Convert.ToInt32(NumEnv4Duration96.Value - NumEnv4Duration36.Value)
        End If
        If harm = 5 Then
            harmEnvDurationSpan = Convert.ToInt32(NumEnv5Duration96.Value - NumEnv5Duration36.Value)
        End If
        ' Counts the semitones below note 96 and must fit a Byte. A note above 96 makes 96 -
        ' noteMidi negative, and the conversion throws OverflowException.
        Dim numDemiTons As Byte = 96 - noteMidi
        Dim pasDemiTon As Object = harmEnvDurationSpan / 60
        ' Equal settings at 36 and 96 give a zero step. The method then returns without touching
        ' attack(harm).duration or its text box, so the previous value stays.
        If pasDemiTon = 0 Then Exit Sub
        If harm = 1 Then
            ' Int rounds toward negative infinity, so a fractional result drops to the whole
            ' number below.
            attack(1).duration = Int(NumEnv1Duration96.Value - (pasDemiTon * numDemiTons))
            TBEnv1Duration.Text = attack(1).duration.ToString()
        End If
        If harm = 2 Then
            attack(2).duration = Int(NumEnv2Duration96.Value - (pasDemiTon * numDemiTons))
            TBEnv2Duration.Text = attack(2).duration.ToString()
        End If
        If harm = 3 Then
            attack(3).duration = Int(NumEnv3Duration96.Value - (pasDemiTon * numDemiTons))
            TBEnv3Duration.Text = attack(3).duration.ToString()
        End If
        If harm = 4 Then
            attack(4).duration = Int(NumEnv4Duration96.Value - (pasDemiTon * numDemiTons))
            TBEnv4Duration.Text = attack(4).duration.ToString()
        End If
        If harm = 5 Then
            attack(5).duration = Int(NumEnv5Duration96.Value - (pasDemiTon * numDemiTons))
            TBenv5Duration.Text = attack(5).duration.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Uses the same interpolation as the attack, taken from the H1 release settings only and
    ''' copied to all five harmonics. No Int is applied here, so the result may be fractional, and a
    ''' zero step keeps the previous durations.
    ''' </summary>
    Private Sub compute_release_Length()
        Dim harmEnvDurationH1 As Integer
        harmEnvDurationH1 = Convert.ToInt32(NumH1Release96.Value - NumH1Release36.Value)
        Dim numDemiTons As Byte = 96 - noteMidi
        Dim pasDemiTon As Object = harmEnvDurationH1 / 60
        If pasDemiTon = 0 Then Exit Sub
        release(1).duration = NumH1Release96.Value - (pasDemiTon * numDemiTons)
        release(2).duration = release(1).duration
        release(3).duration = release(1).duration
        release(4).duration = release(1).duration
        release(5).duration = release(1).duration
        TBH1Release.Text = release(1).duration
    End Sub

    Private Sub TBSampleSetPath_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBSampleSetPath.TextChanged
        sampleSetPath = TBSampleSetPath.Text
        ' The trailing backslash lets the three parts be joined without separators. An empty box
        ' still yields "\".
        If Strings.Right(sampleSetPath, 1) <> "\" Then
            sampleSetPath = sampleSetPath & "\"
        End If
        ' Each of the three handlers rebuilds fullSamplePath, so it follows whichever part changed
        ' last.
        fullSamplePath = sampleSetPath & sampleSetFolder & stopFolder
    End Sub

    Private Sub NumSampleSetFolder_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumSampleSetFolder.ValueChanged
        sampleSetFolder = NumSampleSetFolder.Value.ToString
        If Strings.Right(sampleSetFolder, 1) <> "\" Then
            sampleSetFolder = sampleSetFolder & "\"
        End If
        fullSamplePath = sampleSetPath & sampleSetFolder & stopFolder
    End Sub

    Private Sub NumSampleDuration_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumSampleDuration.ValueChanged
        ' Convert.ToByte rounds the value and throws above 255.
        sampleDuration = Convert.ToByte(NumSampleDuration.Value)
    End Sub

    Private Sub TBStopName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBStopName.TextChanged
        stopFolder = TBStopName.Text
        If Strings.Right(stopFolder, 1) <> "\" Then
            stopFolder = stopFolder & "\"
        End If
        fullSamplePath = sampleSetPath & sampleSetFolder & stopFolder
    End Sub

    Private Sub NumVolume_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumVolume.ValueChanged
        stopVolume = Convert.ToInt16(NumVolume.Value)
        harmonic(1).level = NumAmplitude1.Value * stopVolume
        harmonic(2).level = NumAmplitude2.Value * stopVolume
        harmonic(3).level = NumAmplitude3.Value * stopVolume
        harmonic(4).level = NumAmplitude4.Value * stopVolume
        harmonic(5).level = NumAmplitude5.Value * stopVolume
    End Sub


    ''' <summary>
    ''' freqRoot is the pitch of note 69 for the chosen footage, 440 × 8 / footage. So 32' gives
    ''' 110, 5 1/3' gives 660, 2 2/3' gives 1320 and 1 1/7' gives 3080.
    ''' </summary>
    Private Sub Footage_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB16Ft.CheckedChanged, RB8Ft.CheckedChanged, RB2Ft.CheckedChanged, RB4Ft.CheckedChanged, RB32Ft.CheckedChanged, RB513Ft.CheckedChanged, RB1Ft.CheckedChanged, RB113Ft.CheckedChanged, RB223Ft.CheckedChanged, RB135Ft.CheckedChanged, RB315Ft.CheckedChanged, RB1023Ft.CheckedChanged, RB117Ft.CheckedChanged
        ' Select the default base frequency depending of the footage
        Select Case sender.Name
            Case "RB32Ft"
                freqRoot = 110
            Case "RB16Ft"
                freqRoot = 220
            Case "RB8Ft"
                freqRoot = 440
            Case "RB4Ft"
                freqRoot = 880
            Case "RB2Ft"
                freqRoot = 1760
            Case "RB1Ft"
                freqRoot = 3520
            Case "RB1023Ft"
                freqRoot = 330
            Case "RB513Ft"
                freqRoot = 660
            Case "RB223Ft"
                freqRoot = 1320
            Case "RB113Ft"
                freqRoot = 2640
            Case "RB315Ft"
                freqRoot = 1100
            Case "RB135Ft"
                freqRoot = 2200
            Case "RB117Ft"
                freqRoot = 3080
        End Select
        TBFreqH1.Text = freqRoot.ToString
        TBFreqH2.Text = 2 * freqRoot.ToString
        TBFreqH3.Text = 3 * freqRoot.ToString
        TBFreqH4.Text = 4 * freqRoot.ToString
        TBFreqH5.Text = 5 * freqRoot.ToString
        ' Recomputes the current note with the new freqRoot. The handler ignores its arguments, so
        ' Nothing is passed.
        NumMidiNoteH1_ValueChanged(Nothing, Nothing)
    End Sub

End Class
