''' <summary>
''' Works out whether a bicycle drivetrain's parts fit together by looking up fixed dimensions for
''' the models picked in the combo boxes and comparing them. Each lookup handler writes its numbers
''' as text into a read-out box: sprocket pitch and cassette widths, chain width, cable pull per
''' shifter click, and derailleur ratio with its clamping option. Those text boxes are the only
''' shared state. shiftcalc is wired to their TextChanged events, reads them back with CDbl, and
''' grades shifter pull times ratio against sprocket pitch, both per step and over the whole
''' cassette, writing German advice and a colour. The chain and chainring handlers look up fixed
''' German fit tips from the pair of selections, and the two buttons repeat the graded advice in a
''' message box.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Fills the cassette read-outs for the chosen model. In every Case the pitch in txtsprocket
    ''' equals sprocket width plus spacer width (1.8 + 3 = 4.8 for the 8x group), so changing a
    ''' width or spacer means changing the pitch as well. Take the digit before x as the sprocket
    ''' count n: txtsprockettotalwidth is pitch × (n − 1), and txtsprockettotalwidth2 is n widths
    ''' plus n − 1 spacers. The second total therefore always comes out exactly one sprocket width
    ''' above the first. Several of these writes raise TextChanged, which reruns shiftcalc.
    ''' </summary>
    Private Sub cmbsprocket_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbsprocket.SelectedIndexChanged
        Select Case cmbsprocket.Text
            Case "Campa 8x"
                ' A Double assigned to Text becomes a string in the current culture, and the CDbl
                ' calls below read it back in that same culture, so the value survives the round
                ' trip.
                txtsprocket.Text = 5
                txtsprocketwidth.Text = 1.9
                txtspacerwidth.Text = 3.1
                ' Distance from the first to the last sprocket centre: 7 gaps for 8 sprockets,
                ' here 5 × 7 = 35.
                txtsprockettotalwidth.Text = CDbl(txtsprocket.Text) * 7
                ' Overall stack of 8 sprockets and 7 spacers: 1.9 × 8 + 3.1 × 7 = 15.2 + 21.7 =
                ' 36.9, which is the span above plus one sprocket width.
                txtsprockettotalwidth2.Text = (CDbl(txtsprocketwidth.Text) * 8) + (CDbl(txtspacerwidth.Text) * 7)
            Case "Campa 9x"
                txtsprocket.Text = 4.55
                txtsprocketwidth.Text = 1.75
                txtspacerwidth.Text = 2.8
                txtsprockettotalwidth.Text = CDbl(txtsprocket.Text) * 8
                txtsprockettotalwidth2.Text = (CDbl(txtsprocketwidth.Text) * 9) + (CDbl(txtspacerwidth.Text) * 8)
            Case "Campa 10x"
                txtsprocket.Text = 4.12
                txtsprocketwidth.Text = 1.7
                txtspacerwidth.Text = 2.42
                txtsprockettotalwidth.Text = CDbl(txtsprocket.Text) * 9
                txtsprockettotalwidth2.Text = (CDbl(txtsprocketwidth.Text) * 10) + (CDbl(txtspacerwidth.Text) * 9)
            Case "Campa 11x"
                txtsprocket.Text = 3.85
                txtsprocketwidth.Text = 1.6
                txtspacerwidth.Text = 2.25
                txtsprockettotalwidth.Text = CDbl(txtsprocket.Text) * 10
                txtsprockettotalwidth2.Text = (CDbl(txtsprocketwidth.Text) * 11) + (CDbl(txtspacerwidth.Text) * 10)
            Case "Sachs 7x"
                txtsprocket.Text = 5
                txtsprocketwidth.Text = 1.8
                txtspacerwidth.Text = 3.2
                txtsprockettotalwidth.Text = CDbl(txtsprocket.Text) * 6
                txtsprockettotalwidth2.Text = (CDbl(txtsprocketwidth.Text) * 7) + (CDbl(txtspacerwidth.Text) * 6)
            Case "Sachs pre 1998 8x"
                txtsprocket.Text = 5
                txtsprocketwidth.Text = 1.8
                txtspacerwidth.Text = 3.2
                txtsprockettotalwidth.Text = CDbl(txtsprocket.Text) * 7
                txtsprockettotalwidth2.Text = (CDbl(txtsprocketwidth.Text) * 8) + (CDbl(txtspacerwidth.Text) * 7)
            ' This Case and the next share dimensions and differ only in n, giving spans of 5.35 ×
            ' 4 = 21.4 and 5.35 × 5 = 26.75.
            Case "Shimano 5x"
                txtsprocket.Text = 5.35
                txtsprocketwidth.Text = 1.85
                txtspacerwidth.Text = 3.5
                txtsprockettotalwidth.Text = CDbl(txtsprocket.Text) * 4
                txtsprockettotalwidth2.Text = (CDbl(txtsprocketwidth.Text) * 5) + (CDbl(txtspacerwidth.Text) * 4)
            Case "Shimano 6x"
                txtsprocket.Text = 5.35
                txtsprocketwidth.Text = 1.85
                txtspacerwidth.Text = 3.5
                txtsprockettotalwidth.Text = CDbl(txtsprocket.Text) * 5
                txtsprockettotalwidth2.Text = (CDbl(txtsprocketwidth.Text) * 6) + (CDbl(txtspacerwidth.Text) * 5)
            ' Same pitch of 5 as the next Case but split differently, 2.35 + 2.65 against 1.85 +
            ' 3.15. The span is 30 in both, while the stacks are 32.35 and 31.85, differing by the
            ' 0.5 gap in sprocket width.
            Case "Shimano IG 7x"
                txtsprocket.Text = 5
                txtsprocketwidth.Text = 2.35
                txtspacerwidth.Text = 2.65
                txtsprockettotalwidth.Text = CDbl(txtsprocket.Text) * 6
                txtsprockettotalwidth2.Text = (CDbl(txtsprocketwidth.Text) * 7) + (CDbl(txtspacerwidth.Text) * 6)
            Case "Shimano HG 7x"
                txtsprocket.Text = 5
                txtsprocketwidth.Text = 1.85
                txtspacerwidth.Text = 3.15
                txtsprockettotalwidth.Text = CDbl(txtsprocket.Text) * 6
                txtsprockettotalwidth2.Text = (CDbl(txtsprocketwidth.Text) * 7) + (CDbl(txtspacerwidth.Text) * 6)
            ' Names listed in one Case share identical dimensions, so giving one of them its own
            ' numbers means moving it to a Case of its own. Here 4.8 × 7 = 33.6 and 1.8 × 8 + 3 ×
            ' 7 = 35.4.
            Case "Shimano 8x", "Sram 8x", "Sachs 1998+ 8x"
                txtsprocket.Text = 4.8
                txtsprocketwidth.Text = 1.8
                txtspacerwidth.Text = 3
                txtsprockettotalwidth.Text = CDbl(txtsprocket.Text) * 7
                txtsprockettotalwidth2.Text = (CDbl(txtsprocketwidth.Text) * 8) + (CDbl(txtspacerwidth.Text) * 7)
            Case "Shimano 9x"
                txtsprocket.Text = 4.34
                txtsprocketwidth.Text = 1.78
                txtspacerwidth.Text = 2.56
                txtsprockettotalwidth.Text = CDbl(txtsprocket.Text) * 8
                txtsprockettotalwidth2.Text = (CDbl(txtsprocketwidth.Text) * 9) + (CDbl(txtspacerwidth.Text) * 8)
            Case "Shimano 10x", "Sram 10x"
                txtsprocket.Text = 3.95
                txtsprocketwidth.Text = 1.6
                txtspacerwidth.Text = 2.35
                txtsprockettotalwidth.Text = CDbl(txtsprocket.Text) * 9
                txtsprockettotalwidth2.Text = (CDbl(txtsprocketwidth.Text) * 10) + (CDbl(txtspacerwidth.Text) * 9)
            ' This group and the next differ only in spacer width (2.15 against 2.3), which gives
            ' pitches of 3.75 and 3.9 and spans of 37.5 and 39.
            Case "Shimano 11x STI", "Sram 11x Road"
                txtsprocket.Text = 3.75
                txtsprocketwidth.Text = 1.6
                txtspacerwidth.Text = 2.15
                txtsprockettotalwidth.Text = CDbl(txtsprocket.Text) * 10
                txtsprockettotalwidth2.Text = (CDbl(txtsprocketwidth.Text) * 11) + (CDbl(txtspacerwidth.Text) * 10)
            Case "Shimano 11x Dynasys", "Sram 11x MTB"
                txtsprocket.Text = 3.9
                txtsprocketwidth.Text = 1.6
                txtspacerwidth.Text = 2.3
                txtsprockettotalwidth.Text = CDbl(txtsprocket.Text) * 10
                txtsprockettotalwidth2.Text = (CDbl(txtsprocketwidth.Text) * 11) + (CDbl(txtspacerwidth.Text) * 10)
            Case "Sram 7x"
                txtsprocket.Text = 5
                txtsprocketwidth.Text = 1.8
                txtspacerwidth.Text = 3.2
                txtsprockettotalwidth.Text = CDbl(txtsprocket.Text) * 6
                txtsprockettotalwidth2.Text = (CDbl(txtsprocketwidth.Text) * 7) + (CDbl(txtspacerwidth.Text) * 6)
            Case "Sram 9x"
                txtsprocket.Text = 4.34
                txtsprocketwidth.Text = 1.8
                txtspacerwidth.Text = 2.54
                txtsprockettotalwidth.Text = CDbl(txtsprocket.Text) * 8
                txtsprockettotalwidth2.Text = (CDbl(txtsprocketwidth.Text) * 9) + (CDbl(txtspacerwidth.Text) * 8)
            ' Any other text, including an empty one, blanks all five boxes. The blank pitch and
            ' span then make shiftcalc clear every result that depends on them.
            Case Else
                txtsprocket.Text = ""
                txtsprocketwidth.Text = ""
                txtspacerwidth.Text = ""
                txtsprockettotalwidth.Text = ""
                txtsprockettotalwidth2.Text = ""
        End Select
    End Sub
    ''' <summary>
    ''' Writes the chain width for the chosen chain and a German fit tip for that chain with the
    ''' chosen cassette. It is also wired to cmbsprocket so the tip follows either selection.
    ''' Because it reads only the two combo texts, it gives the same result whichever cmbsprocket
    ''' handler runs first. Each chain Case holds its own table from cassette names to tips, so a
    ''' new cassette model must be added to every inner Select or it falls to that Select's Case
    ''' Else.
    ''' </summary>
    Private Sub cmbchain_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbchain.SelectedIndexChanged, cmbsprocket.SelectedIndexChanged
        ' An empty chain leaves txtchain and txttipchain unchanged. So does a non-empty name not
        ' listed below, because the outer Select has no Case Else.
        If cmbchain.Text <> "" Then
            Select Case cmbchain.Text
                Case "5x/6x BMX"
                    ' Each chain Case first sets the width read-out and then picks the tip from
                    ' cmbsprocket.Text. For example, this chain with the 5x or 6x cassette gives
                    ' "Kette OK".
                    txtchain.Text = 7.8
                    Select Case cmbsprocket.Text
                        Case "Campa 9x", "Shimano 9x", "Sram 9x"
                            txttipchain.Text = "Kette zu breit, keine Funktion"
                        Case "Campa 10x", "Shimano 10x", "Campa 11x", "Sram 10x", "Shimano 11x STI", "Shimano 11x Dynasys", "Sram 11x MTB", "Sram 11x Road"
                            txttipchain.Text = "Kette zu breit, keine Funktion"
                        Case "Campa 8x", "Shimano 8x", "Shimano IG 7x", "Shimano HG 7x", "Sachs 7x", "Sachs pre 1998 8x", "Sachs 1998+ 8x", "Sram 7x", "Sram 8x"
                            txttipchain.Text = "Kette etwas zu breit, Schaltqualität neg. beeinträchtigt"
                        Case "Shimano 5x", "Shimano 6x"
                            txttipchain.Text = "Kette OK"
                        ' An empty or unlisted cassette clears the tip, while txtchain keeps the
                        ' width just written.
                        Case Else
                            txttipchain.Text = ""
                    End Select
                Case "6x/7x/8x"
                    txtchain.Text = 7.3
                    Select Case cmbsprocket.Text
                        Case "Campa 9x", "Shimano 9x", "Sram 9x"
                            txttipchain.Text = "Kette zu breit, Schaltqualität neg. beeinträchtigt"
                        Case "Campa 10x", "Shimano 10x", "Campa 11x", "Sram 10x", "Shimano 11x STI", "Shimano 11x Dynasys", "Sram 11x MTB", "Sram 11x Road"
                            txttipchain.Text = "Kette zu breit, keine Funktion"
                        Case "Campa 8x", "Shimano 8x", "Shimano IG 7x", "Shimano HG 7x", "Shimano 6x", "Sachs 7x", "Sachs pre 1998 8x", "Sachs 1998+ 8x", "Sram 7x", "Sram 8x"
                            txttipchain.Text = "Kette OK"
                        Case "Shimano 5x"
                            txttipchain.Text = "Kette schmäler als notwendig, Funktion ok"
                        Case Else
                            txttipchain.Text = ""
                    End Select
                ' For this chain the 11x names are split. The two in the third group get the
                ' too-wide, no-function tip, while the other three share the slightly-too-wide tip
                ' with the 10x group.
                Case "9x"
                    txtchain.Text = 6.6
                    Select Case cmbsprocket.Text
                        Case "Campa 8x", "Shimano 8x", "Shimano IG 7x", "Shimano HG 7x", "Shimano 6x", "Shimano 5x", "Sachs 7x", "Sachs pre 1998 8x", "Sachs 1998+ 8x", "Sram 7x", "Sram 8x"
                            txttipchain.Text = "Kette schmäler als notwendig, Funktion ok"
                        Case "Campa 10x", "Shimano 10x", "Sram 10x", "Shimano 11x Dynasys", "Sram 11x MTB", "Sram 11x Road"
                            txttipchain.Text = "Kette etwas zu breit, Schaltqualität neg. beeinträchtigt"
                        Case "Campa 11x", "Shimano 11x STI"
                            txttipchain.Text = "Kette zu breit, keine Funktion"
                        Case "Campa 9x", "Shimano 9x", "Sram 9x"
                            txttipchain.Text = "Kette OK"
                        Case Else
                            txttipchain.Text = ""
                    End Select
                ' This chain gets a tip of its own for the single 10x name in the third Case. The
                ' other 10x names fall into the group above, together with three 11x names.
                Case "10x Campa old"
                    txtchain.Text = 6.1
                    Select Case cmbsprocket.Text
                        Case "Campa 8x", "Shimano 8x", "Shimano IG 7x", "Shimano HG 7x", "Shimano 6x", "Shimano 5x", "Sachs 7x", "Sachs pre 1998 8x", "Sachs 1998+ 8x", "Sram 7x", "Sram 8x"
                            txttipchain.Text = "Kette zu schmal"
                        Case "Shimano 10x", "Sram 10x", "Shimano 11x Dynasys", "Sram 11x MTB", "Sram 11x Road"
                            txttipchain.Text = "Kette zu breit, Schaltqualität neg. beeinträchtigt"
                        Case "Campa 10x"
                            txttipchain.Text = "Kette OK, aktuelle Version bietet mehr Schaltqualität"
                        Case "Campa 11x", "Shimano 11x STI"
                            txttipchain.Text = "Kette zu breit, keine Funktion"
                        Case "Campa 9x", "Shimano 9x", "Sram 9x"
                            txttipchain.Text = "Kette schmäler als notwendig, Funktion ok"
                        Case Else
                            txttipchain.Text = ""
                    End Select
                Case "10x"
                    txtchain.Text = 5.9
                    Select Case cmbsprocket.Text
                        Case "Campa 8x", "Shimano 8x", "Shimano IG 7x", "Shimano HG 7x", "Shimano 6x", "Shimano 5x", "Sachs 7x", "Sachs pre 1998 8x", "Sachs 1998+ 8x", "Sram 7x", "Sram 8x"
                            txttipchain.Text = "Kette zu schmal"
                        Case "Shimano 10x", "Campa 10x", "Sram 10x"
                            txttipchain.Text = "Kette OK"
                        Case "Campa 11x", "Shimano 11x STI", "Shimano 11x Dynasys", "Sram 11x MTB", "Sram 11x Road"
                            txttipchain.Text = "Kette etwas zu breit, keine Funktion"
                        Case "Campa 9x", "Shimano 9x", "Sram 9x"
                            txttipchain.Text = "Kette schmäler als notwendig, Funktion ok"
                        Case Else
                            txttipchain.Text = ""
                    End Select
                ' For this chain both the 8x-and-below group and the 9x group get "Kette zu
                ' schmal", while the 10x group gets only the narrower-than-needed tip.
                Case "11x"
                    txtchain.Text = 5.5
                    Select Case cmbsprocket.Text
                        Case "Campa 8x", "Shimano 8x", "Shimano IG 7x", "Shimano HG 7x", "Shimano 6x", "Shimano 5x", "Sachs 7x", "Sachs pre 1998 8x", "Sachs 1998+ 8x", "Sram 7x", "Sram 8x"
                            txttipchain.Text = "Kette zu schmal"
                        Case "Shimano 10x", "Campa 10x", "Sram 10x"
                            txttipchain.Text = "Kette schmäler als notwendig, Funktion ok"
                        Case "Campa 11x", "Shimano 11x STI", "Shimano 11x Dynasys", "Sram 11x MTB", "Sram 11x Road"
                            txttipchain.Text = "Kette OK"
                        Case "Campa 9x", "Shimano 9x", "Sram 9x"
                            txttipchain.Text = "Kette zu schmal"
                        Case Else
                            txttipchain.Text = ""
                    End Select
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Sets the base ratio of the chosen derailleur in txtderail and rebuilds the clamping options
    ''' that cmbderail2 offers for it. Some models offer only Standard, others also the factor
    ''' options x0.95, x1.15 and x1.3, one group x1.1 as well, and two models one extra named
    ''' option. Each option offered here needs a Case for the same model in
    ''' cmbderail2_SelectedIndexChanged, which otherwise writes an empty ratio. That handler runs on
    ''' the same cmbderail event and computes txtderail2, the ratio shiftcalc actually uses.
    ''' </summary>
    Public Sub derailcalc() Handles cmbderail.SelectedIndexChanged
        Select Case cmbderail.Text
            Case "Sram 1:1 MTB old"
                txtderail.Text = 1.1
                ' Clearing first stops options from earlier models piling up in the list.
                cmbderail2.Items.Clear()
                cmbderail2.Items.Add("Standard")
            Case "Sram 11x X-Actuation"
                txtderail.Text = 1.1
                cmbderail2.Items.Clear()
                cmbderail2.Items.Add("Standard")
            ' Both names share one Case and so get the same ratio of 1.43 and the same four
            ' options.
            Case "Campa 8x", "Campa pre 2001 9x"
                txtderail.Text = 1.43
                cmbderail2.Items.Clear()
                cmbderail2.Items.Add("Standard")
                cmbderail2.Items.Add("HubBub x0.95")
                cmbderail2.Items.Add("Shift cable through bolt x1.15")
                cmbderail2.Items.Add("Shift cable opposite side x1.3")
            Case "Campa 2001+ 9x", "Campa 10x", "Campa 11x"
                txtderail.Text = 1.5
                cmbderail2.Items.Clear()
                cmbderail2.Items.Add("Standard")
                cmbderail2.Items.Add("HubBub x0.95")
                cmbderail2.Items.Add("Shift cable through bolt x1.15")
                cmbderail2.Items.Add("Shift cable opposite side x1.3")
            Case "DuraAce pre 1997 8x"
                txtderail.Text = 1.9
                cmbderail2.Items.Clear()
                cmbderail2.Items.Add("Standard")
            Case "Shimano 6x", "Shimano 7x", "Shimano 8x", "Shimano 9x", "Shimano 10x STI"
                txtderail.Text = 1.72
                cmbderail2.Items.Clear()
                cmbderail2.Items.Add("Standard")
                cmbderail2.Items.Add("HubBub x0.95")
                cmbderail2.Items.Add("DuraAce style x1.1")
                cmbderail2.Items.Add("Shift cable through bolt x1.15")
                cmbderail2.Items.Add("Shift cable opposite side x1.3")
            ' Base ratio is 1.1 here and 1.12 for the next model. Both offer Standard plus one
            ' extra option, which the handler below maps to 1.72.
            Case "Shimano 10x Dynasys"
                txtderail.Text = 1.1
                cmbderail2.Items.Clear()
                cmbderail2.Items.Add("Standard")
                cmbderail2.Items.Add("Bierschwanger")
            Case "Shimano 11x Dynasys"
                txtderail.Text = 1.12
                cmbderail2.Items.Clear()
                cmbderail2.Items.Add("Standard")
                cmbderail2.Items.Add("Bierschwanger")
            Case "Shimano 11x STI"
                txtderail.Text = 1.4
                cmbderail2.Items.Clear()
                cmbderail2.Items.Add("Standard")
            Case "Sram 10x Exact-Actuation", "Sram 11x Exact-Actuation"
                txtderail.Text = 1.3
                cmbderail2.Items.Clear()
                cmbderail2.Items.Add("Standard")
            ' An unlisted model blanks txtderail but leaves cmbderail2 holding the options of the
            ' previous model.
            Case Else
                txtderail.Text = ""
        End Select
    End Sub
    ''' <summary>
    ''' Turns the clamping option plus derailleur model into the ratio in txtderail2 and a matching
    ''' picture, and shiftcalc then reads that ratio. It runs when either combo changes. The option
    ''' chooses the picture and the table; the model picks the number from it. A pair missing from
    ''' the table gives an empty ratio, which makes shiftcalc blank its results.
    ''' </summary>
    Private Sub cmbderail2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbderail.SelectedIndexChanged, cmbderail2.SelectedIndexChanged
        Select Case cmbderail2.Text
            Case "Standard"
                ' The generic picture is set first and then replaced only by the model Cases that
                ' have a picture of their own, so all other models keep it.
                PictureBox1.Image = My.Resources.standard
                Select Case cmbderail.Text
                    Case "Campa 8x", "Campa pre 2001 9x"
                        ' Standard ratios repeat the base ratios that derailcalc writes to
                        ' txtderail, so changing one table without the other makes the two boxes
                        ' disagree.
                        txtderail2.Text = 1.43
                        PictureBox1.Image = My.Resources.campy
                    Case "Campa 2001+ 9x", "Campa 10x", "Campa 11x"
                        txtderail2.Text = 1.5
                        PictureBox1.Image = My.Resources.campy
                    Case "DuraAce pre 1997 8x"
                        txtderail2.Text = 1.9
                    Case "Shimano 6x", "Shimano 7x", "Shimano 8x", "Shimano 9x", "Shimano 10x STI"
                        txtderail2.Text = 1.72
                    Case "Shimano 10x Dynasys"
                        ' With the 3.57 pull that cmbshifter gives the matching shifter, this
                        ' ratio makes a step of 3.57 × 1.1 = 3.927.
                        txtderail2.Text = 1.1
                        PictureBox1.Image = My.Resources.shadowplus
                    Case "Shimano 11x Dynasys"
                        txtderail2.Text = 1.12
                        PictureBox1.Image = My.Resources.shadowplus
                    Case "Shimano 11x STI"
                        txtderail2.Text = 1.4
                    Case "Sram 1:1 MTB old"
                        PictureBox1.Image = My.Resources.x9old
                        txtderail2.Text = 1.1
                    Case "Sram 11x X-Actuation"
                        PictureBox1.Image = My.Resources.x9old
                        txtderail2.Text = 1.1
                    Case "Sram 10x Exact-Actuation", "Sram 11x Exact-Actuation"
                        txtderail2.Text = 1.3
                        PictureBox1.Image = My.Resources.apex

                    Case Else
                        txtderail2.Text = ""
                End Select
            ' Values here are the Standard ratio times 0.95, kept to two decimals: 1.43 × 0.95 =
            ' 1.3585 → 1.36, and 1.72 × 0.95 = 1.634 → 1.63.
            Case "HubBub x0.95"
                PictureBox1.Image = My.Resources.hubbub
                Select Case cmbderail.Text
                    Case "Campa 8x", "Campa pre 2001 9x"
                        txtderail2.Text = 1.36
                    Case "Campa 2001+ 9x", "Campa 10x", "Campa 11x"
                        txtderail2.Text = 1.43
                    Case "Shimano 6x", "Shimano 7x", "Shimano 8x", "Shimano 9x", "Shimano 10x STI"
                        txtderail2.Text = 1.63
                    Case Else
                        txtderail2.Text = ""
                End Select
            ' Only the one model group that derailcalc offers this option for has a value: 1.72 ×
            ' 1.1 = 1.892 → 1.89.
            Case "DuraAce style x1.1"
                PictureBox1.Image = My.Resources.duraace
                Select Case cmbderail.Text
                    Case "Shimano 6x", "Shimano 7x", "Shimano 8x", "Shimano 9x", "Shimano 10x STI"
                        txtderail2.Text = 1.89
                    Case Else
                        txtderail2.Text = ""
                End Select
            ' Standard ratio × 1.15, kept to two decimals: 1.43 → 1.64, 1.5 → 1.72 and 1.72 →
            ' 1.98.
            Case "Shift cable through bolt x1.15"
                PictureBox1.Image = My.Resources.through
                Select Case cmbderail.Text
                    Case "Campa 8x", "Campa pre 2001 9x"
                        txtderail2.Text = 1.64
                    Case "Campa 2001+ 9x", "Campa 10x", "Campa 11x"
                        txtderail2.Text = 1.72
                    Case "Shimano 6x", "Shimano 7x", "Shimano 8x", "Shimano 9x", "Shimano 10x STI"
                        txtderail2.Text = 1.98
                    Case Else
                        txtderail2.Text = ""
                End Select
            ' Standard ratio × 1.3: 1.43 → 1.86 and 1.5 → 1.95, while 1.72 × 1.3 = 2.236 is stored
            ' as 2.23.
            Case "Shift cable opposite side x1.3"
                PictureBox1.Image = My.Resources.opposite
                Select Case cmbderail.Text
                    Case "Campa 8x", "Campa pre 2001 9x"
                        txtderail2.Text = 1.86
                    Case "Campa 2001+ 9x", "Campa 10x", "Campa 11x"
                        txtderail2.Text = 1.95
                    Case "Shimano 6x", "Shimano 7x", "Shimano 8x", "Shimano 9x", "Shimano 10x STI"
                        txtderail2.Text = 2.23
                    Case Else
                        txtderail2.Text = ""
                End Select
            ' This option exists only for the two models listed here. Both map to the same 1.72
            ' rather than to a multiple of their own base ratio.
            Case "Bierschwanger"
                PictureBox1.Image = My.Resources.bierschwanger
                Select Case cmbderail.Text
                    Case "Shimano 10x Dynasys", "Shimano 11x Dynasys"
                        txtderail2.Text = 1.72
                    Case Else
                        txtderail2.Text = ""
                End Select
            ' An empty or unlisted option shows the empty picture and blanks the ratio, so
            ' shiftcalc clears txtshiftdistance and everything derived from it.
            Case Else
                PictureBox1.Image = My.Resources.empty
                txtderail2.Text = ""
        End Select

    End Sub
    ''' <summary>
    ''' Average cable pull per click in mm. Names match those in cmbderail where they exist, but
    ''' each list is looked up on its own. A new model has to be added here, to the derailleur
    ''' tables and to the step count table in shiftcalc.
    ''' </summary>
    Private Sub cmbshifter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbshifter.SelectedIndexChanged
        ' Each value lands in txtshifter, whose TextChanged reruns shiftcalc. There it is
        ' multiplied by the derailleur ratio, for example 2.8 × 1.72 = 4.816 at the sprocket.
        Select Case cmbshifter.Text
            Case "Campa 8x"
                txtshifter.Text = 3.5
            Case "Campa pre 2001 9x"
                txtshifter.Text = 3.2
            Case "Campa 2001+ 9x"
                txtshifter.Text = 3
            Case "Campa 10x"
                txtshifter.Text = 2.8
            Case "Campa 11x"
                txtshifter.Text = 2.47
            Case "DuraAce pre 1997 8x"
                txtshifter.Text = 2.5
            Case "Shimano 6x"
                txtshifter.Text = 3.2
            Case "Shimano 7x"
                txtshifter.Text = 2.9
            Case "Shimano 8x"
                txtshifter.Text = 2.8
            Case "Shimano 9x"
                txtshifter.Text = 2.5
            Case "Shimano 10x STI"
                txtshifter.Text = 2.3
            Case "Shimano 11x STI"
                txtshifter.Text = 2.7
            Case "Shimano 10x Dynasys"
                txtshifter.Text = 3.57
            Case "Shimano 11x Dynasys"
                txtshifter.Text = 3.48
            Case "Shimano 11x STI"
                txtshifter.Text = 2.8
            Case "Sram 1:1 7x"
                txtshifter.Text = 4.5
            Case "Sram 1:1 8x"
                txtshifter.Text = 4.3
            Case "Sram 1:1 9x"
                txtshifter.Text = 4
            Case "Sram 10x Exact-Actuation"
                txtshifter.Text = 3
            Case "Sram 11x Exact-Actuation"
                txtshifter.Text = 2.9
            Case "Sram 11x X-Actuation"
                txtshifter.Text = 3.55
            ' Unlisted names blank the pull, which makes shiftcalc clear both the per-step and the
            ' whole-cassette results.
            Case Else
                txtshifter.Text = ""
        End Select
    End Sub
    ''' <summary>
    ''' Recomputes every derived result from the read-out boxes in a fixed order. First the per-step
    ''' shift distance, its difference to the sprocket pitch and the graded advice; then the
    ''' distance over the whole shifter range, its difference to the cassette span and a second
    ''' grading. It is wired to the combos and to the boxes the lookup handlers fill, so it runs
    ''' again after each lookup writes its value. The last run therefore sees the final inputs
    ''' whichever event fires first. Writing txtshiftdistancecomplete raises one of its own events
    ''' and re-enters this method, and the nested pass starts from the same inputs.
    ''' </summary>
    Private Sub shiftcalc(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtshifter.TextChanged, cmbshifter.TextChanged, txtderail2.TextChanged, cmbderail.TextChanged, cmbderail2.TextChanged, txtsprocket.TextChanged, cmbsprocket.TextChanged, txtshiftdistancecomplete.TextChanged, txtsprockettotalwidth.TextChanged
        ' Cable movement at the derailleur per click is pull × ratio, for example 2.8 × 1.72 =
        ' 4.816.
        If ((txtshifter.Text <> "") And (txtderail2.Text <> "")) Then
            txtshiftdistance.Text = CDbl(txtshifter.Text) * CDbl(txtderail2.Text)
        Else
            txtshiftdistance.Text = ""
        End If
        If ((txtsprocket.Text <> "") And (txtshiftdistance.Text <> "")) Then
            ' Positive means the derailleur moves further per click than the sprocket pitch. The
            ' result is rounded to two decimals, so 4.816 − 4.8 = 0.016 shows as 0.02.
            txtshiftdiff.Text = Math.Round(CDbl(txtshiftdistance.Text) - CDbl(txtsprocket.Text), 2)
        Else
            txtshiftdiff.Text = ""
        End If

        ' The colour is reset before grading so that red or orange from an earlier run does not
        ' remain when the new difference is small.
        txtshiftdiff.ReadOnly = False
        txtshiftdiff.BackColor = System.Drawing.SystemColors.Control
        txtshiftdiff.ForeColor = System.Drawing.Color.Black
        ' Grading needs all three boxes filled; otherwise the Else blanks txtresult.
        If ((txtshiftdiff.Text <> "") And (txtshifter.Text <> "") And (txtderail2.Text <> "")) Then

            ' Each comparison converts the text back to Double. The size of the difference picks
            ' the band: 0.2 or more is red, 0.1 or more orange, 0.05 or more and 0.025 or more
            ' both dark green, and below that green. Within a band the sign chooses the advice
            ' text.
            If (txtshiftdiff.Text >= 0.2 Or txtshiftdiff.Text <= -0.2) Then
                txtshiftdiff.ForeColor = System.Drawing.Color.Red
                If (txtshiftdiff.Text >= 0.2) Then
                    ' Reached only for +0.2 or more; the Else covers −0.2 or less.
                    txtresult.Text = "Differenz zu hoch, keine Funktion. Zusätzliche oder dickere Spacer führen evtl. dazu das der Abschlussring nicht mehr verschraubt werden kann weil die Kassette zu breit ist. Alternativ Übersetzung am Schaltwerk mit anderer Klemmung verkleinern oder ein Ritzel entfernen."
                Else
                    txtresult.Text = "Differenz zu hoch, keine Funktion. Dünnere Spacer verwenden, vermutlich wird es notwendig sein, vor der Kassette einen Spacer zu montieren damit die Kassette nicht wackelt. Alternativ Übersetzung am Schaltwerk mit anderer Klemmung vergrößern."
                End If

            ElseIf (txtshiftdiff.Text >= 0.1 Or txtshiftdiff.Text <= -0.1) Then
                txtshiftdiff.ForeColor = System.Drawing.Color.Orange
                If (txtshiftdiff.Text >= 0.1) Then
                    txtresult.Text = "Schaltqualität stark beeinträchtigt, mit zusätzlichen oder dickeren Spacern ausgleichen aber darauf achten das der Abschlussring sicher verschraubt werden kann und mit ausreichend Gewindegängen greift."
                Else
                    txtresult.Text = "Schaltqualität stark beeinträchtigt, dünnere Spacer verwenden aber darauf achten das die Kassette nicht wackelt und sicher verschraubt ist."
                End If
            ElseIf (txtshiftdiff.Text >= 0.05 Or txtshiftdiff.Text <= -0.05) Then
                ' From here on the difference is below 0.1 in size, so for example 0.06 or −0.07
                ' lands in this band.
                txtshiftdiff.ForeColor = System.Drawing.Color.DarkGreen
                If (txtshiftdiff.Text >= 0.05) Then
                    txtresult.Text = "Schaltqualität leicht beeinträchtigt, mit zusätzlichen oder dickeren Spacer ausgleichen. Evtl. reicht es nur an einer Stelle zu verbreitern."
                Else
                    txtresult.Text = "Schaltqualität leicht beeinträchtigt, dünnere Spacer verwenden."
                End If
            ElseIf (txtshiftdiff.Text >= 0.025 Or txtshiftdiff.Text <= -0.025) Then
                ' Since the value has two decimals, this band holds only ±0.03 and ±0.04.
                txtshiftdiff.ForeColor = System.Drawing.Color.DarkGreen
                If (txtshiftdiff.Text >= 0.025) Then
                    txtresult.Text = "Innerhalb der Toleranzen des Herstellers. Evtl. einen dickeren Spacer ersetzen oder mit Spacer aus Blech aufstocken."
                Else
                    txtresult.Text = "Innerhalb der Toleranzen des Herstellers. Evtl. einen Spacer gegen einen dünneren ersetzen."
                End If
            Else
                ' Left for −0.02 to 0.02, such as the 0.02 from 2.8 × 1.72 against a 4.8 pitch.
                txtshiftdiff.ForeColor = System.Drawing.Color.Green
                txtresult.Text = "Funktion OK"
            End If
        Else
            txtresult.Text = ""
        End If

        ' The whole-range distance needs the shifter name as well as its pull, because the number
        ' of steps below comes from the name.
        If ((txtshiftdistance.Text <> "") And (cmbshifter.Text <> "") And (txtshifter.Text <> "")) Then
            Select Case (cmbshifter.Text)
                Case "Shimano 6x"
                    ' A shifter with n positions makes n − 1 steps, so 6 positions give 5 times
                    ' the per-step distance.
                    txtshiftdistancecomplete.Text = CDbl(txtshiftdistance.Text) * 5
                Case "Shimano 7x", "Sram 1:1 7x"
                    txtshiftdistancecomplete.Text = CDbl(txtshiftdistance.Text) * 6
                Case "Shimano 8x", "Campa 8x", "Sram 1:1 8x", "DuraAce pre 1997 8x"
                    ' Example: 4.816 × 7 = 33.712 for an 8-position shifter.
                    txtshiftdistancecomplete.Text = CDbl(txtshiftdistance.Text) * 7
                Case "Shimano 9x", "Campa pre 2001 9x", "Campa 2001+ 9x", "Sram 1:1 9x"
                    txtshiftdistancecomplete.Text = CDbl(txtshiftdistance.Text) * 8
                Case "Shimano 10x Dynasys", "Shimano 10x STI", "Campa 10x", "Sram 10x Exact-Actuation"
                    txtshiftdistancecomplete.Text = CDbl(txtshiftdistance.Text) * 9
                Case "Shimano 11x STI", "Shimano 11x Dynasys", "Sram 11x X-Actuation", "Sram 11x Exact-Actuation", "Campa 11x"
                    txtshiftdistancecomplete.Text = CDbl(txtshiftdistance.Text) * 10
                Case Else
                    ' An unlisted name gives 0 rather than a blank, so the difference below is
                    ' still computed. With any positive cassette span, that difference is minus
                    ' the span.
                    txtshiftdistancecomplete.Text = 0
            End Select
        Else
            txtshiftdistancecomplete.Text = ""
        End If

        ' Whole-range difference is the shifter range minus the cassette span in
        ' txtsprockettotalwidth, and it is not rounded. For the example above, 33.712 − 33.6 gives
        ' about 0.112.
        If ((txtsprockettotalwidth.Text <> "") And (txtshiftdistancecomplete.Text <> "")) Then
            txtshiftdiffcomplete.Text = CDbl(txtshiftdistancecomplete.Text) - CDbl(txtsprockettotalwidth.Text)
            txtshiftdiffcomplete.ReadOnly = False
            txtshiftdiffcomplete.BackColor = System.Drawing.SystemColors.Control
            txtshiftdiffcomplete.ForeColor = System.Drawing.Color.Black
            ' Negative bands are tested first, from −2 up to −0.1, then positive ones from 2 down
            ' to 0.1, each with an inclusive limit. So 0.112 passes every negative test and stops
            ' at the 0.1 test, and −0.6 stops at the −0.5 test.
            If (txtshiftdiffcomplete.Text <= -2) Then
                txtshiftdiffcomplete.ForeColor = System.Drawing.Color.Red
                txtresult2.Text = "Differenz zu hoch, keine Funktion. Zusätzliche oder dickere Spacer führen evtl. dazu das der Abschlussring nicht mehr verschraubt werden kann weil die Kassette zu breit ist. Alternativ Übersetzung am Schaltwerk mit anderer Klemmung verkleinern oder ein Ritzel entfernen."
            ElseIf (txtshiftdiffcomplete.Text <= -1) Then
                txtshiftdiffcomplete.ForeColor = System.Drawing.Color.Orange
                txtresult2.Text = "Schaltqualität stark beeinträchtigt, mit zusätzlichen Spacern aus Blech oder dickeren Spacern ausgleichen aber darauf achten das der Abschlussring sicher verschraubt werden kann und mit ausreichend Gewindegängen greift."
            ElseIf (txtshiftdiffcomplete.Text <= -0.5) Then
                txtshiftdiffcomplete.ForeColor = System.Drawing.Color.DarkGreen
                txtresult2.Text = "Schaltqualität leicht beeinträchtigt, mit zusätzlichen Spacern aus Blech oder dickeren Spacer ausgleichen."
            ElseIf (txtshiftdiffcomplete.Text <= -0.2) Then
                txtshiftdiffcomplete.ForeColor = System.Drawing.Color.Green
                txtresult2.Text = "Schaltqualität fast optimal, evtl. 1-2 Spacer ersetzen oder mit 1-2 Spacer aus Blech aufstocken."
            ElseIf (txtshiftdiffcomplete.Text <= -0.1) Then
                txtshiftdiffcomplete.ForeColor = System.Drawing.Color.Green
                txtresult2.Text = "Innerhalb der Toleranzen des Herstellers. Evtl. einen dickeren Spacer ersetzen oder mit Spacer aus Blech aufstocken."


            ElseIf (txtshiftdiffcomplete.Text >= 2) Then
                txtshiftdiffcomplete.ForeColor = System.Drawing.Color.Red
                txtresult2.Text = "Differenz zu hoch, keine Funktion. Dünnere Spacer verwenden, vermutlich wird es notwendig sein, vor der Kassette einen Spacer zu montieren damit die Kassette nicht wackelt. Alternativ Übersetzung am Schaltwerk mit anderer Klemmung vergrößern."
            ElseIf (txtshiftdiffcomplete.Text >= 1) Then
                txtshiftdiffcomplete.ForeColor = System.Drawing.Color.Orange
                txtresult2.Text = "Schaltqualität stark beeinträchtigt, dünnere Spacer verwenden aber darauf achten das die Kassette nicht wackelt und sicher verschraubt ist."
            ElseIf (txtshiftdiffcomplete.Text >= 0.5) Then
                txtshiftdiffcomplete.ForeColor = System.Drawing.Color.DarkGreen
                txtresult2.Text = "Schaltqualität leicht beeinträchtigt, dünnere Spacer verwenden."
            ElseIf (txtshiftdiffcomplete.Text >= 0.2) Then
                txtshiftdiffcomplete.ForeColor = System.Drawing.Color.Green
                txtresult2.Text = "Schaltqualität fast optimal, es reicht evtl. 1-2 Spacer gegen dünnere zu tauschen."
            ElseIf (txtshiftdiffcomplete.Text >= 0.1) Then
                txtshiftdiffcomplete.ForeColor = System.Drawing.Color.Green
                txtresult2.Text = "Innerhalb der Toleranzen des Herstellers. Evtl. einen Spacer gegen einen dünneren ersetzen."
            Else
                ' Strictly between −0.1 and 0.1; the colour stays the black set above.
                txtresult2.Text = "Funktion OK"
            End If
        Else
            ' A missing span or range clears both the difference and the advice.
            txtshiftdiffcomplete.Text = ""
            txtresult2.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Looks up a German tip on how the chosen chainring spacing suits the chosen chain. It is
    ''' wired to both combos so the tip follows either one. The chain names compared here are the
    ''' same strings as in cmbchain_SelectedIndexChanged.
    ''' </summary>
    Private Sub cmbchainring_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbchainring.SelectedIndexChanged, cmbchain.SelectedIndexChanged
        ' The chainring Select has no Case Else, so an empty or unlisted chainring leaves the
        ' previous tip in place. Within a chainring, an unlisted chain blanks the tip.
        Select Case cmbchainring.Text
            Case "5x/6x"
                Select Case cmbchain.Text
                    Case "10x", "10x Campa old"
                        txttipchainring.Text = "Kettenblatt Abstand zu groß, Umwerfer kann Probleme machen. Kette fällt zwischen die Blätter."
                    Case "11x"
                        txttipchainring.Text = "Kettenblatt Abstand zu groß, keine Funktion. Kette fällt zwischen die Blätter."
                    Case "9x"
                        txttipchainring.Text = "Kettenblatt Abstand etwas zu groß, Umwerfer schaltet verzögert. Kette könnte zwischen die Blätter fallen. Aufgrund fehlender Steighilfen widerwilliges hochschalten auf das größere Kettenblatt."
                    Case "6x/7x/8x"
                        txttipchainring.Text = "Kettenblätter sollten innen dicker sein, sonst könnte die Kette zwischen den Blättern landen."
                    Case "5x/6x BMX"
                        txttipchainring.Text = "Kettenblätter OK"
                    Case Else
                        txttipchainring.Text = ""

                End Select
            Case "7x/8x"
                Select Case cmbchain.Text
                    Case "10x", "10x Campa old"
                        txttipchainring.Text = "Kettenblatt Abstand zu groß, Umwerfer kann Probleme machen. Kette kann zwischen die Blätter fallen."
                    Case "11x"
                        txttipchainring.Text = "Kettenblatt Abstand zu groß, keine Funktion. Kette fällt zwischen die Blätter."
                    Case "9x"
                        txttipchainring.Text = "Kettenblatt Abstand etwas zu groß, Umwerfer schaltet evtl. verzögert. Kettenblätter sollten innen dicker sein, sonst könnte die Kette zwischen die Blätter fallen. Auch Steighilfen an den Kettenblättern sind empfehlenswert für schnelles hochschalten auf das größere Kettenblatt."
                    Case "6x/7x/8x"
                        txttipchainring.Text = "Kettenblätter OK."
                    Case "5x/6x BMX"
                        txttipchainring.Text = "Kettenblätter OK, könnte aber evtl. in Diagonalgängen schleifen."
                    Case Else
                        txttipchainring.Text = ""

                End Select
            ' With this chainring, three chain names share the OK tip.
            Case "9/10x"
                Select Case cmbchain.Text
                    Case "11x"
                        txttipchainring.Text = "Kettenblatt Abstand etwas zu groß, Funktion ok. Kette könnte evtl. zwischen die Kettenblätter fallen."
                    Case "5x/6x BMX"
                        txttipchainring.Text = "Kettenblatt Abstand zu klein, Kette schleift in Diagonalgängen, keine Funktion."
                    Case "6x/7x/8x"
                        txttipchainring.Text = "Kettenblatt Abstand etwas zu klein, Kette könnte schleifen, Funktion ok."
                    Case "9x", "10x", "10x Campa old"
                        txttipchainring.Text = "Kettenblätter OK. Bei FSA Kurbeln und sehr schmalen 10fach Ketten kann die Kette zwischen die Kettenblätter fallen."
                    Case Else
                        txttipchainring.Text = ""

                End Select
            Case "11x"
                Select Case cmbchain.Text
                    Case "9x"
                        txttipchainring.Text = "Kettenblatt Abstand zu klein, Kette schleift in Diagonalgängen, keine Funktion."
                    Case "6x/7x/8x", "5x/6x BMX"
                        txttipchainring.Text = "Kettenblatt Abstand zu klein, Kette schleift in Diagonalgängen, keine Funktion."
                    Case "10x", "10x Campa old"
                        txttipchainring.Text = "Kettenblatt Abstand etwas zu klein, Kette könnte in Diagonalgängen schleifen, Funktion ok."
                    Case "11x"
                        txttipchainring.Text = "Kettenblätter OK."
                    Case Else
                        txttipchainring.Text = ""

                End Select
        End Select
    End Sub
    ''' <summary>
    ''' Repeats the per-step advice in a message box; an empty result shows nothing.
    ''' </summary>
    Private Sub button1_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If (txtresult.Text <> "") Then
            MessageBox.Show(txtresult.Text)
        End If

    End Sub
    ''' <summary>
    ''' Does the same for the whole-cassette advice in txtresult2.
    ''' </summary>
    Private Sub button2_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If (txtresult2.Text <> "") Then
            MessageBox.Show(txtresult2.Text)
        End If
    End Sub
    ''' <summary>
    ''' Compares the two selections. Equal values give the OK text, and each of the two mixed pairs
    ''' gives a message quoting 13.5 mm against 19.5 mm. It is wired to both combos, so the text
    ''' updates whichever one changes.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged, ComboBox2.SelectedIndexChanged
        ' Neither level has a Case Else, so any pair with an empty or other value leaves TextBox2
        ' as it was.
        Select Case ComboBox2.Text
            Case "Road/Fitness"
                Select Case ComboBox1.Text
                    Case "Road/Fitness"
                        TextBox2.Text = "Kombination mit Schalthebel OK"
                    Case "MTB"
                        TextBox2.Text = "Schaltweg von Shifter zu gering! 13.5 anstatt 19.5mm. Seilzug an gegenüberliegenden Stelle am Umwerfer befestigen um direkter anzulenken."
                End Select
            Case "MTB"
                Select Case ComboBox1.Text
                    Case "Road/Fitness"
                        TextBox2.Text = "Schaltweg von Shifter zu groß! 19.5mm anstatt 13.5mm"
                    Case "MTB"
                        TextBox2.Text = "Kombination mit Schalthebel OK"
                End Select
        End Select
    End Sub
End Class
