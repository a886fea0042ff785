Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Tension from the pluck pitch of the left spoke, the mirror of calckgright.
    ''' </summary>
    Public Sub calckgleft()
        ' The checks compare text, not numbers, so an empty field or one reading exactly "0" falls
        ' to the Else branch and shows 0.
        If txtleftspokelengthpitch.Text > "0" And txtleftspokeweightpitch2.Text > "0" And txtleftspokepitch.Text > "0" And txtleftfreepitch.Text > "0" Then
            ' Mass per length: the weight that leftpitch_TextChanged already scaled to the entered
            ' length, divided by that length.
            leftkglineardensity = CDbl(txtleftspokeweightpitch2.Text) / CDbl(txtleftspokelengthpitch.Text)
            If chkleftspokethickends.Checked Then
                ' Tension is 4·f²·L²·μ with the free length divided by 1000, turned into kilograms
                ' of force by 9.80665; thick ends lower the pitch used by dividing it by 1.05.
                txtleftkgpitch.Text = Math.Round(4 * ((CDbl(txtleftspokepitch.Text) / 1.05) ^ 2) * ((CDbl(txtleftfreepitch.Text) / 1000) ^ 2) * leftkglineardensity / 9.80665, 0)
            Else
                ' Plain spokes raise the pitch by 2 percent instead: pitch 500, free length 280
                ' and density 0.025 give 4·510²·0.28²·0.025/9.80665 ≈ 207.9, shown as 208.
                txtleftkgpitch.Text = Math.Round(4 * ((CDbl(txtleftspokepitch.Text) * 1.02) ^ 2) * ((CDbl(txtleftfreepitch.Text) / 1000) ^ 2) * leftkglineardensity / 9.80665, 0)
            End If
        Else
            txtleftkgpitch.Text = 0
        End If
    End Sub

    ''' <summary>Own values: the weight at the entered length, then the tension from the pitch.</summary>
    Private Sub leftpitch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtleftspokeweightpitch.TextChanged, txtleftspokelengthpitch.TextChanged, txtleftspokepitch.TextChanged, txtleftfreepitch.TextChanged
        ' The weight is scaled by length/260, e.g. 6.5 at 300 gives 7.5, and calckgleft then reads
        ' that result.
        txtleftspokeweightpitch2.Text = Math.Round(Num(txtleftspokeweightpitch.Text) * Num(txtleftspokelengthpitch.Text) / 260, 2)
        calckgleft()
    End Sub

    Private Sub rightpitch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtrightspokeweightpitch.TextChanged, txtrightspokelengthpitch.TextChanged, txtrightspokepitch.TextChanged, txtrightfreepitch.TextChanged
        txtrightspokeweightpitch2.Text = Math.Round(Num(txtrightspokeweightpitch.Text) * Num(txtrightspokelengthpitch.Text) / 260, 2)
        calckgright()
    End Sub

    ''' <summary>Copies the wheel's values into the own values, the corrected pitch as the measured one.</summary>
    Private Sub cmdsoundtensiocopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsoundtensiocopy.Click
        ' Each weight, length, free length and pitch field set below fires its side's pitch
        ' handler, so the tension is worked out again after each copy.
        cmbleftspokemodelpitch.Text = ComboBox1.Text
        cmbrightspokemodelpitch.Text = ComboBox2.Text
        txtleftspokeweightpitch.Text = txtleftspokeweight.Text
        txtrightspokeweightpitch.Text = txtrightspokeweight.Text
        txtleftspokelengthpitch.Text = txtleftspokepitchlength.Text
        txtrightspokelengthpitch.Text = txtrightspokepitchlength.Text
        txtleftfreepitch.Text = txtleftspokefreelength.Text
        txtrightfreepitch.Text = txtrightspokefreelength.Text
        ' The corrected pitch of the wheel calculation is copied as if it had been measured.
        txtleftspokepitch.Text = txtleftpitch2.Text
        txtrightspokepitch.Text = txtrightpitch2.Text
    End Sub

    Private Sub cmdplay1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdplay1.Click
        ' The name is fixed, so each click overwrites the previous left tone file.
        audiofileleft = IO.Path.Combine(IO.Path.GetTempPath(), "spokomat_left.wav")
        PlayTone(cmdplay1, txtleftpitch2.Text, audiofileleft, "spokeleft")
    End Sub

    Private Sub cmdplay2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdplay2.Click
        audiofileright = IO.Path.Combine(IO.Path.GetTempPath(), "spokomat_right.wav")
        PlayTone(cmdplay2, txtrightpitch2.Text, audiofileright, "spokeright")
    End Sub

    ''' <summary>
    ''' Shows the corrected pitch on the button and, within 350-770 Hz, writes one second of that
    ''' tone as a wave file and plays it through MCI.
    ''' </summary>
    Private Sub PlayTone(ByVal button As Button, ByVal pitch As String, ByVal file As String, ByVal device As String)
        button.Text = pitch
        Dim frequency = Num(pitch)
        If frequency < 350 Or frequency > 770 Then Return
        Const rate = 44100
        Using wave As New IO.BinaryWriter(IO.File.Create(file))
            ' RIFF size counts what follows its own 8 bytes: 36 header bytes plus 88200 data
            ' bytes. Each Integer is written as 4 little-endian bytes, and these ASCII chars as
            ' one byte each.
            wave.Write("RIFF".ToCharArray) : wave.Write(36 + rate * 2) : wave.Write("WAVEfmt ".ToCharArray) : wave.Write(16)
            ' fmt chunk: PCM (1), one channel, 44100 samples per second, 88200 bytes per second, 2
            ' bytes per frame, 16 bits.
            wave.Write(CShort(1)) : wave.Write(CShort(1)) : wave.Write(rate) : wave.Write(rate * 2) : wave.Write(CShort(2)) : wave.Write(CShort(16))
            wave.Write("data".ToCharArray) : wave.Write(rate * 2)
            For i = 0 To rate - 1
                ' Amplitude 12000 stays inside Short's range, so CShort never overflows.
                wave.Write(CShort(Math.Sin(2 * Math.PI * frequency * i / rate) * 12000))
            Next
        End Using
        ' MCI refuses to open an alias that is still in use, so the alias is closed first; on the
        ' first play this close fails, and its result is ignored.
        mciSendString("close " & device, "", 0, 0)
        mciSendString("open """ & file & """ type waveaudio alias " & device, "", 0, 0)
        ' Without the wait flag, play returns at once and the tone sounds while the form stays
        ' usable.
        mciSendString("play " & device, "", 0, 0)
    End Sub
End Class
