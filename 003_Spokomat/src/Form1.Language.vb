Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets every visible German text on this form, its tooltips, the warning strings and one label
    ''' on Dialog3. It only assigns texts, list items and check states, so running it twice gives
    ''' the same result. My.Forms.Dialog3 is the default instance and is created on first access. If
    ''' that instance is disposed, the next access makes a new one that shows its designer text
    ''' instead of the German label.
    ''' </summary>
    Private Sub Langde()
        ' Both language items are set, so only Deutsch shows a check mark, whatever the previous
        ' state was.
        DeutschToolStripMenuItem.Checked = True
        EnglishToolStripMenuItem.Checked = False
        HelpToolStripMenuItem.Text = "Hilfe"
        LanguageToolStripMenuItem.Text = "Sprache"
        DeutschToolStripMenuItem.Text = "Deutsch"
        EnglishToolStripMenuItem.Text = "Englisch"
        ' The file named here is the one Data.IniFile points to, in the program's folder. "A/B" is
        ' the outside-to-flange hub measure that calcspokelength turns into W with the axle width.
        OldHubFormatToolStripMenuItem.Text = "Alte spokomat.ini (Nabe A/B)"
        ' Tab pages are addressed by position: 0 rim, 1 hub, 2 spokes, 3 nipples, 4 stretch, 5
        ' result. Reordering the pages in the designer puts these titles on the wrong tabs. With
        ' fewer than six pages, TabPages(5) throws ArgumentOutOfRangeException.
        TabControl1.TabPages(0).Text = "Felge"
        TabControl1.TabPages(1).Text = "Nabe"
        TabControl1.TabPages(2).Text = "Speichen"
        TabControl1.TabPages(3).Text = "Nippel"
        TabControl1.TabPages(4).Text = "Längung"
        TabControl1.TabPages(5).Text = "Berechnung"
        AutomatischeUpdatesToolStripMenuItem.Text = "Automatisches Prüfen auf Updates"
        UpdateToolStripMenuItem.Text = "Prüfen ob neue Version verfügbar ist"
        ' Only the Text is set here, and Checked is left alone. Dialog3's checkbox sets Checked to
        ' the opposite of its own state and writes 0 or 1 into My.Settings.AutoInstallPopup.
        PopupInstallerToolStripMenuItem.Text = "Updater einblenden wenn neue Version verfügbar ist"
        OpenDataFolderToolStripMenuItem.Text = "Datenordner öffnen"
        AboutToolStripMenuItem.Text = "Info über Spokomat"
        SpendenToolStripMenuItem.Text = "Spenden"
        NabeOffsetConvertToolStripMenuItem.Text = "Nabe Offset Convert"

        'Eigenschaften ToolTip
        'Tab0 Felge
        cmbrimmodel.Text = "<- Erst Größe wählen"
        GroupBox3.Text = "Felge"
        chk3mmerd.Text = "+3mm add? (SSD/++)"
        lbloffset.Text = "Ges.Offset durch asym. Felgenlöcher oder aussermittige Zentrierung (L/R)"
        lblrimweight.Text = "Gewicht"
        ' Paired spoking adds one angle to both sides' alpha, only when chkpairedrim is checked
        ' and the hole distance is above 0. With ERD 600 and 24 spokes, the even spacing is
        ' π·600/24 ≈ 78.5 mm. A 30 mm pair distance then gives (78.5 − 30)/600 ≈ 0.081 rad, about
        ' 4.6°.
        lblpairedrim.Text = "Paired Spoking (nur Felge)"
        chkpairedrim.Text = "ja/nein"
        lblpairedrimdistance.Text = "Lochabstand"
        ' The value under this label is (nl·tl + nr·tr)/(2π) plus the tyre's hoop force. For 32
        ' spokes at 1000 N that is 32000/6.283 ≈ 5093 N before the tyre. Above 6500 N,
        ' warnrimtension is appended to the status text.
        lblrimcompression.Text = "Belastung durch Vorspannung Speichen + Reifendruck"
        lblrimcomment.Text = "ERD ist nicht immer 100% genau, bezieht sich auf Standardnippel!"
        ' On Windows, Environment.NewLine is CRLF, so this label shows nine lines. The label must
        ' be large enough, or auto-sized, to show them all.
        lblrimcomment2.Text = "Hersteller wie Alex, Mavic, Newmen, NoTubes, Remerx, Spank, WTB benötigen" + Environment.NewLine + "+2-3mm, weil der Sitz an der Felge gemessen wird (Spoke support diameter, ++)." + Environment.NewLine + "Typ. ergeben sich +1,5mm pro Nippel wenn das Gewinde nicht voll genutzt wird." + Environment.NewLine + "Bei DT, FRM, Pacenti, Velocity ist kein Aufschlag notwendig. Am besten" + Environment.NewLine + "man misst den ERD vorher selbst und vergleicht diesen mit ähnlich hohen" + Environment.NewLine + "Felgen der selben Größe. Der Schlitz im 12mm Nippel ist beim messen" + Environment.NewLine + "normalerweise leer bis halbvoll, bei ersterem sollten die Speichenlängen" + Environment.NewLine + "dann aber nicht abgerundet werden. Es wird *nicht* empfohlen den ERD bis" + Environment.NewLine + "Oberkante Nippel zu messen, da dann manchmal zu wenig Reserve ist."
        ' At 30000 ms the tooltips stay open for 30 seconds instead of the 5-second default,
        ' because many tips below run to several lines. The setting applies to every tooltip of
        ' ToolTip1, not only the rim tab.
        ToolTip1.AutoPopDelay = 30000
        ' calcspokelength reads the ERD as typed in txtrimerd, in the current culture. A value of
        ' 0 or below stops the calculation and lists warnmisserd among the missing inputs.
        ToolTip1.SetToolTip(lblerd, "Dies ist der Wert der für die Berechnung verwendet wird unter evtl. Berücksichtung von unten stehender Korrekturfaktoren.")
        ToolTip1.SetToolTip(lbloffset, "Wieviel sind die Speichenlöcher an der Felge seitlich versetzt?")
        ' The left and right offset tooltips differ only in the side word, so change both
        ' together. The sign rule in the text: a positive value moves the hole toward the flange,
        ' giving a shorter spoke and a smaller lateral angle. A negative value does the reverse.
        ToolTip1.SetToolTip(numleftoffset, "Wieviel sind die Speichenlöcher an der Felge für die linken Speichen seitlich versetzt?" + Environment.NewLine + "Positivwert wenn das Loch näher zum Flansch rückt, die Speiche wird kürzer und der laterale Winkel kleiner." + Environment.NewLine + "Negativwert bei längeren Speichen, der Winkel wird höher." + Environment.NewLine + "Beispiel Ryde Trace (asy. Bohrung) Vorderrad: L -3, R +3 - Hinterrad: L +3, R -3" + Environment.NewLine + "oder z.B. allgemein symmetrisch versetzte Löcher: +2" + Environment.NewLine + "Bei EVO6 wird ein Wert von L +3, R -3 angegeben (ohne Offset Felge)")
        ToolTip1.SetToolTip(numrightoffset, "Wieviel sind die Speichenlöcher an der Felge für die rechten Speichen seitlich versetzt?" + Environment.NewLine + "Positivwert wenn das Loch näher zum Flansch rückt, die Speiche wird kürzer und der laterale Winkel kleiner." + Environment.NewLine + "Negativwert bei längeren Speichen, der Winkel wird höher." + Environment.NewLine + "Beispiel Ryde Trace (asy. Bohrung) Vorderrad: L -3, R +3 - Hinterrad: L +3, R -3" + Environment.NewLine + "oder z.B. allgemein symmetrisch versetzte Löcher: +2" + Environment.NewLine + "Bei EVO6 wird ein Wert von L +3, R -3 angegeben (ohne Offset Felge)")
        ToolTip1.SetToolTip(cmbrimmodel, "Alle ERD Werte sind Herstellerangaben soweit nicht anders angegeben!")
        ToolTip1.SetToolTip(lblrimhole, "Der ausgewählte Wert wird automatisch im Tab Speichen eingetragen.")
        ' The relation in this text, spoke support diameter + 2 x 1.5 mm = ERD, is the source of
        ' the 3 mm the checkbox adds. For example, 536 becomes 539.
        ToolTip1.SetToolTip(chk3mmerd, "Diese Checkbox addiert zum Herstellerwert 3mm hinzu, aufgrund" + Environment.NewLine + "unterschiedlicher Messmethoden (ERD vs. spoke support diameter)." + Environment.NewLine + "Achtung: Bei z.B. DT und Velocity ist kein 3mm Aufschlag notwendig." + Environment.NewLine + "Beim Spoke Support Diameter, auch als ++ bezeichnet, wird vom" + Environment.NewLine + "Hersteller nur bis zum Felgenboden gemessen." + Environment.NewLine + "Hingegen geht der ERD mindestens bis zum Nippelschlitz." + Environment.NewLine + "Mavic war der erste Hersteller der den Felgenboden angegeben hat." + Environment.NewLine + "Mavic Support Spoke Diameter + 2x1.5mm Nippel = ERD.")
        ToolTip1.SetToolTip(chkerdaddcustom, "Diese Checkbox addiert zum Herstellerwert einen benutzerdefinierten Wert hinzu." + Environment.NewLine + "Besonders Ryde Felgen haben oft viel zu niedrigen ERD.")
        ToolTip1.SetToolTip(lblpairedrim, "Felgen bei denen 2 Felgenlöcher näher aneinander gerückt sind.")
        ToolTip1.SetToolTip(lblpairedrimdistance, "Der Lochabstand zwischen der nahe aneinander liegenden Löcher.")
        ' The wall thickness enters the ERD estimate twice, once per side of the rim. The estimate
        ' is only made when the outer diameter and the profile height are both above 0.
        ToolTip1.SetToolTip(lblrimthick, "Die Wandstärke an der Felge beträgt meist 2-3mm." + Environment.NewLine + "Sehr dünnwandige Felgen auf 2mm," + Environment.NewLine + "während Hochprofilfelgen oft an die 3mm haben." + Environment.NewLine + "Bei Carbonfelgen bis zu 5mm möglich." + Environment.NewLine + "Bei Ösen sind innen ca. 0.5mm zu addieren." + Environment.NewLine + "Für genauere Ergebnisse ist der Wert zu korrigieren.")
        ToolTip1.SetToolTip(lblrimheight, "Die Profilhöhe wird vom Hersteller i.d.R. ohne Ösen angegeben." + Environment.NewLine + "Falls nicht, ist das Maß um ca. 0.8mm zu senken.")
        ToolTip1.SetToolTip(lblodrim, "Der Aussendurchmesser ist geschätzt, entsprechend der ETRO Angaben am Felgenbett (+11-12mm)." + Environment.NewLine + " Für genauere Ergebnisse ist der Wert zu korrigieren." + Environment.NewLine + "Felgen mit sehr niedrigen Flanken wie NoTubes Flow Ex, Ryde Trace oder Spank Spike haben bis zu 3mm weniger (+9mm).")
        ' A worked example of the formula shown: OD 600, profile height 25 and wall 2.5 give 600 -
        ' 50 + 5 + 3 = 558. The text itself says the estimate is display-only and not used in the
        ' calculation.
        ToolTip1.SetToolTip(lblerdestimate, "Der Wert dient nur zu Vergleichszwecken und wird nicht für die Berechnung verwendet." + Environment.NewLine + "Berechnung: OD - 2x Felgenhöhe + 2x Wandstärke + 2x1.5mm Nippel (Speiche bis Schlitz)")
        ' calcspokelength fills the estimate whenever outer diameter and profile height are above
        ' 0, whatever this checkbox shows.
        ToolTip1.SetToolTip(chkerdestimate, "Zu Vergleichszwecken ob der ERD plausibel erscheint. Der ERD wird nach Profilhöhe und ETRO geschätzt.")
        chkerdestimate.Text = "ERD nach Profilhöhe schätzen"
        lblrimheight.Text = "Profilhöhe (ohne Öse)"
        lblodrim.Text = "Aussendurchmesser Felge"
        lblrimthick.Text = "Wandstärke inkl Öse innen"
        lblerdestimate.Text = "ERD geschätzt (nur Anzeige)"
        lblerddifference.Text = "Abweichung zu ERD"
        'Tab1 Nabe
        cmbhubmodel.Text = "<- Erst VR/HR auswählen"
        GroupBox4.Text = "Nabe"
        lblold.Text = "Achsbreite OLD"
        cmdhubsize.Text = "Nabe korrekt messen?"
        Label122.Text = "Rechts"
        Label123.Text = "Links"
        ' Each side has its own P.C.D., and SpokeGeometry uses half of it as the flange radius.
        ' Either side at 0 or below adds warnmisstk, once.
        lbltk.Text = "Nabenteilkreisdurchmesser P.C.D. (d)"
        ' With chkflange1 checked, this A/B measure becomes W as axle width/2 − A, so OLD 100 and
        ' A 15 give W 35. A missing axle width adds warnmisshubwidth, and W then comes out as −A,
        ' which also adds warnmisswlwr.
        lblwlwr.Text = "Nabe Aussen-Flansch Mitte (A/B)"
        ' Without chkflange1, the WL/WR boxes are used as W directly, and either at 0 or below
        ' adds warnmisswlwr.
        lblwl2wr2.Text = "Flansch Mitte-Naben Mitte (WL/WR)"
        ' Half the hole diameter is taken off the spoke length, so a 2.6 mm hole shortens it by
        ' 1.3 mm. With straight pull checked, a zero hole is not reported as missing.
        lblhubhole.Text = "Speichenlochdurchmesser (S)"
        lblhubelongation.Text = "Weitung Flansch und Bogen"
        ' numflangewidth only matters when a head inside or outside box is checked. SpokeGeometry
        ' then adds or subtracts half of it to W, so a 3 mm flange turns W 35 into 36.5 or 33.5.
        ' With both boxes of one side checked, the two halves cancel.
        lblflangewidth.Text = "Flanschdicke"
        ' The correction only reaches SpokeGeometry with straight pull checked, where it shortens
        ' the length by Pythagoras. A 300 mm spoke line with hubcor 2 becomes √(300² − 2²) ≈
        ' 299.993 mm.
        lblhubcor.Text = "Korrekturlänge Nabenaufnahme"
        Label149.Text = "Hinweis: Die für den Rechner benötigten Maße sind bei 135 und 142mm" + Environment.NewLine + "Achsen fast immer identisch. Zur Kontrolle ist nachmessen empfohlen."
        ' The straightpull rule (cross +0.5x, hub hole 0) also appears in lbllace's text and the
        ' lblhubhole tooltip. Keep all three in agreement.
        Label191.Text = "Bei Straightpull gilt: Kreuzung +0.5x, Speichenlochdurchm. = 0."

        ' calcspokelength reads the axle width only on the A/B path (chkflange1), which is what
        ' "not needed via W/L" refers to.
        ToolTip1.SetToolTip(lblold, "Einbaumaß der Nabe z.B. Vorderrad 100mm." + Environment.NewLine + "Ist zur Berechnung über W/L nicht notwendig!")
        ToolTip1.SetToolTip(lbltk, "Abstand Lochmitte bis Lochmitte. Genau messen!")
        ToolTip1.SetToolTip(lblwlwr, "Dieses Maß wird von Aussen bis Mitte des Flansches angegeben. Einfach zu messen. Achsbreite wird benötigt.")
        ToolTip1.SetToolTip(lblwl2wr2, "Dieses Maß wird mittlerweile als Standard verwendet, ist aber schwierig zu messen." + Environment.NewLine + "Kann aus den Werten Distanz Nabe aussen bis Flansch Mitte und Achsbreite errechnet werden.")
        ToolTip1.SetToolTip(lblflangewidth, "Wird nur verwendet um Flanschabstand bei z.B. Radialspeichung zu korrigieren.")
        ToolTip1.SetToolTip(lblhubhole, "Normale Werte 2,4 - 2,6mm. Bei Straightpull auf 0mm setzen.")
        ' The formula in this tip is flange seat width / 2 - 1 mm spoke head. For example, a 6 mm
        ' seat gives 6 / 2 - 1 = 2 mm.
        ToolTip1.SetToolTip(lblhubcor, "Wie weit ist die Speiche vom Mittelpunkt versetzt." + Environment.NewLine + "Nur bei Straightpull und tangentialer Winkelung benötigt." + Environment.NewLine + "Wird errechnet aus Breite Flanschaufnahme / 2 - 1mm Speichenkopf." + Environment.NewLine + "Kann bei versenkten Speichenköpfen etwas abweichen" + Environment.NewLine + "Beispiel: Novatec 1mm, Mavic alt 2mm, Mavic neu 4mm.")
        ' Straight pull changes four things in calcspokelength. A zero hub hole is no longer
        ' missing, the hub correction enters the length, the flange widening is not subtracted,
        ' and equal spokes L/R no longer copies the left cross to the right.
        ToolTip1.SetToolTip(lblstraightpull, "Straightpull erfordert Speichen ohne Bogen! Nicht kombinierbar mit 2:1 Spoking!")
        ' Elongation subtracts the flange widening only when straight pull is not checked. With
        ' the elongation box off, the exact and rounded lengths are emptied instead.
        ToolTip1.SetToolTip(lblhubelongation, "Wird nur bei Bogenspeichen benötigt." + Environment.NewLine + "Bezeichnet die Längung durch Aufweitung des Bogens sowie Ausdehnung des Flansches." + Environment.NewLine + "Wird nur berechnet wenn Längungsberechnung aktiviert ist.")
        ' The offset shown is (WL − WR)/2, so WL 35 and WR 20 give 7.5 mm.
        ToolTip1.SetToolTip(lblhuboffset, "Nur zu Informationszwecken." + Environment.NewLine + "Gibt an wieviel mm der Flansch von der Achsmitte versetzt ist.")
        'Tab2 Speichen
        chkspokecentral.Text = "Einheitliche Speichen L/R"
        GroupBox1.Text = "Speichen"
        Label125.Text = "Links"
        Label124.Text = "Rechts"
        ' The cross count k sets alpha = 2π·k/n for its side, so 3 cross with 16 spokes per side
        ' gives 2π·3/16 ≈ 1.178 rad, 67.5°. Num reads it with IsNumeric and CDbl in the current
        ' culture, so a German system takes "2,5". Text that is not numeric adds warnmisslace.
        lbllace.Text = "Kreuzung (Straightpull +0.5x addieren!)"
        ' The counts are per side, nl and nr, and each divides 2π in its side's alpha. Either at 0
        ' or below adds warnmissspokecount.
        Label11.Text = "Anzahl Speichen"
        Label88.Text = "Speichenmodell"
        ' The 260 mm weight is scaled linearly, so 6 g at 260 mm gives 6·286/260 = 6.6 g for a 286
        ' mm spoke. That figure feeds both the wheel weight and the weight per length used for the
        ' pitch.
        lblspokeweight.Text = "Gewicht pro Speiche (Std 260mm)"
        ' The right value is SpokeGeometry's clearance: the distance from the spoke line to the
        ' next flange hole, 2π/n further on, minus this head diameter. It is only shown when the
        ' head diameter is above 0. A negative result appends warnspokedistl or warnspokedistr.
        lblspokehead.Text = "Ø Kopf / Abstand Nachbarspeiche"
        ' calcspokelength multiplies this per-mm² value by the spoke's area for the absolute
        ' figure, so 1300 N/mm² on 3.14 mm² gives about 4082 N.
        lblspokevendortension.Text = "Zugfestigkeit Herstellerangabe"
        GroupBox8.Text = "Berechnete Werte"
        ' Only the right tension is entered, and the left one balances it sideways as tl =
        ' nr·tr·WR·Ll/(nl·WL·Lr). Equal counts and lengths with WR 20, WL 35 and tr 1200 N give tl
        ' ≈ 686 N. A right tension of 0 or below adds warnmissspoketension.
        lblspoketensioncalc.Text = "Gewählte Vorspannung"
        ' The riding load is spread over Max(Round((nl + nr)/10), 1) spokes, so 32 spokes give
        ' Round(3.2) = 3. 92 kg · 9.80665 ≈ 902 N then gives about 301 N each, which is added to
        ' each side's tension for the riding warnings.
        lblstress.Text = "Belastung Fahrbetrieb"
        Label120.Text = "N Druck"
        Label121.Text = "N Zug"
        ' The elastic limit is the typed per-mm² value times the area. A tension above it appends
        ' warnmaxlefttension or warnmaxrighttension, and tension plus the riding load above it
        ' appends the drive variant.
        lblmaxspoketension.Text = "Elastizitätsgrenze"
        lblbreaktensionvendor.Text = "Zugfestigkeit Herstellerangabe absolut"
        ' MeasuredBreak fills this from the spoke model text. Text containing either of the two
        ' maker names it tests gets the vendor figure × 1.14 or × 1.06, so 4000 N becomes 4560 or
        ' 4240 N. Any other model leaves the box empty.
        lblbreaktensionmeasured.Text = "Zugfestigkeit gemessen"
        ' The left share is tl/tr·100, rounded, so 686 against 1200 N shows 57. The right box is
        ' always 100, since the right tension is the chosen one.
        lblspoketensionpercent.Text = "Speichenspannungsanteil L/R"
        ' All three are in degrees: alpha comes from the cross count, beta from an atan2 at the
        ' rim, and delta is their sum. Delta above 90° appends warnspokeanglel or warnspokeangler.
        lblanglea.Text = "Winkel alpha/beta/delta"
        ' The lateral angle is asin(|W|/length), so W 35 on a 290 mm spoke gives about 6.9°. Above
        ' 10°, the nipple-tilt messages are appended.
        Label69.Text = "Lateraler Winkel"
        ' With this box off, the sixteen elongation boxes of both sides are emptied instead of
        ' computed, and the air-pressure share reaches no length.
        Label57.Text = "Speichenlängung berechnen?"
        lblspokeheadinside.Text = "Alle Speichen mit Kopf innen?"
        lblspokeheadoutside.Text = "Alle Speichen mit Kopf aussen"
        ' The same 2:1 restrictions (rear wheel only, rim hole count needed, no straightpull) are
        ' repeated in the lblstraightpull and chktwotoonespoking tooltips. Keep them consistent.
        chktwotoonespoking.Text = "2:1 Speichenverteilung HR (Felgen Lochzahl erf., kein Straightpull möglich!)"
        ToolTip1.SetToolTip(lbllace, "Bei Straightpull z.B. 2,5x oder Paired Spoking sind Kommawerte erforderlich." + Environment.NewLine + "Paired Spoking bei 15Grad versetzten Speichenlöchern: 24 Speichen 2,25x oder 1,25x, 20 Speichen 2,29x oder 1,29, 16 Speichen 1,33x. Bei 20Grad: 16 Speichen 1,275x.")
        ' Left is per mm², right is absolute. For example, a round 2 mm spoke has about 3.14 mm²
        ' of area, so 1200 N absolute is about 382 N/mm².
        ToolTip1.SetToolTip(lblspoketensioncalc, "In der linken Hälfte ist der Wert relativ pro 1mm² und rechts absolut in N." + Environment.NewLine + "Die maximale Vorspannung beträgt normalerweise ca. 1200N." + Environment.NewLine + "Sehr alte und leichte Felgen manchmal nur 900N." + Environment.NewLine + "Bei Laufräder für Rennrad mit wenigen Speichen sind auch bis ~1600N möglich.")
        ToolTip1.SetToolTip(lblspoketensionpercent, "Zeigt die Verteilung der Speichenspannung L/R als Verhältnis.")
        ToolTip1.SetToolTip(lblspokeweight, "Werte pro Speiche immer bei 260mm Speichenlänge angeben," + Environment.NewLine + "wird dann später auf die Endlänge der Speiche hochgerechnet.")
        ToolTip1.SetToolTip(lblspokehead, "Experimentell: Linker Wert Durchmesser des Speichenkopfes. Rechter Wert zeigt den Abstand der Speiche zum benachbartem Speichenkopf an.")
        ToolTip1.SetToolTip(lblspokevendortension, "Dieser Wert ist nicht absolut (also relativ), er gilt für 1mm² Speichenfläche.")
        ToolTip1.SetToolTip(lblspokeheadinside, "Dies ist bei Radialspeichung empfohlen oder generell wenn alle Speichen in einer Richtung am Flansch eingefädelt sind." + Environment.NewLine + "Der Flanschabstand verbreitert sich dadurch virtuell pro Seite um eine halbe Flanschbreite.")
        ToolTip1.SetToolTip(lblspokeheadoutside, "Achtung: Wenn die Speichen derart im Flansch eingefädelt sind, ist der laterale Winkel und die Seitensteifigkeit niedriger." + Environment.NewLine + "Der Flanschabstand verkleinert sich dadurch virtuell pro Seite um eine halbe Flanschbreite.")
        ToolTip1.SetToolTip(lblanglea, "In welchem Winkel verlaufen die Speichen zur Nabe." + Environment.NewLine + "Für Winkel alpha ist der Bezugspunkt, der Mittelpunkt zwischen einem Speichenpaar und der Speiche selbst." + Environment.NewLine + "Winkel delta ist der tangentiale Abgangswinkel der Speiche von der Nabe.")
        ' The 85% and 70% factors named here also appear in lblbreaktensionmeasured's tooltip.
        ' Both texts must agree.
        ToolTip1.SetToolTip(lblmaxspoketension, "Maximale  Speichenspannung im elastischen Bereich ohne Berücksichtigung der Felge." + Environment.NewLine + "DT und Sapim erreichen ca. 85% bzw. 70% der vom Hersteller angegebenen maximalen Zugfestigkeit." + Environment.NewLine + "Wert wird multipliziert mit Querschnittsfläche.")
        ToolTip1.SetToolTip(lblbreaktensionvendor, "Maximale Zugfestigkeit laut Hersteller im plastischen Bereich innerhalb Gleichmaßdehnung und vor Bruchdehnung." + Environment.NewLine + "Zugfestigkeit der Speiche in N/mm² x Querschnittsfläche.")
        ToolTip1.SetToolTip(lblbreaktensionmeasured, "Maximale gemessene Zugfestigkeit aus Kraft/Weg Diagramm." + Environment.NewLine + "Werte abgeleitet aus Messung DT Aerolite und Sapim CX-Ray." + Environment.NewLine + "Die tatsächlich gemessene Zugfestigkeit liegt bei DT Aerolite mit 14% und bei Sapim CX-Ray 6% über der Herstellerangabe." + Environment.NewLine + "Bei anderen Speichen könnten die Werte fehlerhaft sein, jedoch ist die Materialsorte unverändert." + Environment.NewLine + "Die Werte werden nur zu Informationszwecken eingeblendet und sollen zeigen das DT die Herstellerwerte etwas niedriger ansetzt." + Environment.NewLine + "Die unterschiedlichen Herstellerwerte haben zur Folge das die Faktoren für die Elastizitätsgrenze so unterschiedlich sind (Sapim 70% vs. DT 85%)")
        ' 2:1 mode needs an odd rim hole count, or warnmissrimhole stops the calculation. It then
        ' adds (2π/nr − 2π/holes)/2 to the right alpha, so 14 right spokes on 21 holes give (0.449
        ' − 0.299)/2 ≈ 0.075 rad, about 4.3°.
        ToolTip1.SetToolTip(chktwotoonespoking, "Spezieller Modus um Speichenlängen für 2:1 zu berechnen, typischerweise" + Environment.NewLine + "sind auf der Antriebsseite doppelt soviele Speichen wie links. Funktioniert nicht bei Straightpull!" + Environment.NewLine + "Erfordert die Eingabe der ungeraden Felgenlochzahl z.b. 21." + Environment.NewLine + "Verändert den Winkel Alpha auf der rechten Seite." + Environment.NewLine + "Funktioniert nur am HR!")
        ' The numbers in this tip: 32 spokes / 5 is about 6 spokes sharing the load, 3 in tension
        ' and 3 in compression. 900 N / 3 = 300 N each.
        ToolTip1.SetToolTip(lblstress, "Nach DT http://www.freepatentsonline.com/EP1169182.html :" + Environment.NewLine + "Die Belastung in Kg verteilt sich auf 1/5 der Speichen auf jeweils Zug- und Druckspeiche" + Environment.NewLine + "z.B. 900N(92kg), 32Speichen wären 3 Zugspeichen a 300N und 3 Druckspeichen a 300N.")
        'Tab3 Speichenlängung
        GroupBoxLength.Text = "Parameter für Speichenlängung"
        Label63.Text = "Links"
        'Rechts
        Label77.Text = "Rechts"
        ' The E-modulus is only required with elongation on. A value of 0 or below then adds
        ' warnmissleftemod or warnmissrightemod.
        lblemod.Text = "E-Modul Speiche"
        Label62.Text = "Verdickte Enden"
        chkleftspokethickends.Text = "ja/nein"
        chkrightspokethickends.Text = "ja/nein"
        Label39.Text = "Länge verdicktes Kopfteil"
        Label41.Text = "Durchmesser Kopfteil Ø"
        Label79.Text = "Länge verdickter unterer Teil"
        Label70.Text = "Durchmesser unterer Teil Ø"
        ' With the blade box checked, the area is π/4·width·thickness, so 2.3 × 0.9 mm gives about
        ' 1.63 mm². Unchecked, π/4·Ø² is used, 3.14 mm² for a 2 mm middle.
        Label56.Text = "Messerspeichen"
        chkleftspokeblade.Text = "ja/nein"
        chkrightspokeblade.Text = "ja/nein"
        Label44.Text = "Breite Mittelteil"
        Label45.Text = "Dicke Mittelteil"
        Label40.Text = "Durchmesser Mittelteil Ø"
        ' The area is written rounded to two decimals and read back from its box by the
        ' calculation. An area of 0 or below adds the matching area message.
        Label59.Text = "Querschnittsfläche Mittelteil"
        ' Hooke's ΔL = T·ℓ/(E·A) uses this modulus. 1000 N on 280 mm of a 3.14 mm² middle at
        ' 170000 N/mm² stretches about 0.52 mm.
        ToolTip1.SetToolTip(lblemod, "Sapim AISI302 X3 CrNiN 18/8, DT X12 CrNi 18/10 ca 170000N/mm²" + Environment.NewLine + "Ermittelt aus Kraft/Weg Diagramm DT Aerolite und Sapim CX-Ray")
        'Tab4 Nippel
        GroupBox2.Text = "Nippel"
        Label127.Text = "Links"
        Label126.Text = "Rechts"
        ' The nipple correction is subtracted from the spoke length together with half the hub
        ' hole and the washer thickness. 300 mm, a 2.6 mm hole and a +2 correction give 300 − 1.3
        ' − 2 = 296.7 mm, so positive values shorten.
        Label14.Text = "Verkürzung Speichenlänge **"
        lblnipplevendor.Text = "Nippel *"
        ' Only the material's list index matters for the weight. Index 0, Aluminium, counts 0.4 g
        ' per nipple, and any other index counts 1.0 g, including a typed text that is not in the
        ' list (−1).
        lblnipplemat.Text = "Material ***"
        lblnippleshims.Text = "Nippelunterlegscheiben Dicke"
        ' The list is cleared before adding, so switching language repeatedly does not duplicate
        ' entries. Adding Aluminium then Messing fixes them at indices 0 and 1. Anything reading
        ' SelectedIndex depends on that order.
        cmbleftnipplemat.Items.Clear()
        cmbleftnipplemat.Items.Add("Aluminium")
        cmbleftnipplemat.Items.Add("Messing")
        ' Setting Text to the brass entry resets the choice on every language switch. A previously
        ' chosen Aluminium thus returns to brass, and the weight to 1.0 g per nipple.
        cmbleftnipplemat.Text = "Messing"
        ' The right-hand list is rebuilt the same way and in the same order as the left one, so
        ' equal indices mean the same material on both sides.
        cmbrightnipplemat.Items.Clear()
        cmbrightnipplemat.Items.Add("Aluminium")
        cmbrightnipplemat.Items.Add("Messing")
        cmbrightnipplemat.Text = "Messing"
        ' The sign convention (positive shortens, negative lengthens) is stated again in Label199.
        ' Both texts must stay in agreement.
        ToolTip1.SetToolTip(Label14, "Positive Werte stehen für eine Verkürzung, negative für eine Verlängerung.")
        ToolTip1.SetToolTip(lblnipplevendor, "Spezielle Nippel wie Sapim DS, DT Squorx nur auswählen, wenn der ERD mit Standard Nippeln gemessen wurde!")
        ToolTip1.SetToolTip(lblnipplemat, "Alunippel sind nur begrenzt fest anziehbar und empfindlicher gegenüber Korrosion." + Environment.NewLine + "Wird für Gewichtsberechnung verwendet.")
        ToolTip1.SetToolTip(lblnippleshims, "Unterlegscheiben z.B. Sapim, werden bei ungeösten Felgen und hohen Speichenspannungen oder dünnen Felgenböden verwendet." + Environment.NewLine + "Standard Sapim 0,5mm, MG/HM 0.7mm, PHR 0.9mm." + Environment.NewLine + "DT gibt den ERD inkl Scheiben an, Newmen erst seit Ende 22.")
        Label15.Text = "Nippel nur ändern, wenn der ERD mit abweichenden (Standard) Nippeln gemessen wurde! Bei Syntace Felgen also *nicht* die ABS Nippel wählen!"
        Label20.Text = "Beilagscheiben nur ändern, wenn der ERD ohne diese gemessen wurde. DT gibt den ERD bereits mit Beilagscheiben an. Newmen wendet dies ab 2022 an."
        ' The single and double asterisks here and in Label199 and Label159 point back to the "*",
        ' "**" and "***" marks in lblnipplevendor, Label14 and lblnipplemat. Renumbering one
        ' without the others breaks the references.
        Label147.Text = "* Bei DT 14mm und Sapim 16mm fängt das Gewinde 1mm früher an, bei DT 16mm 2mm früher. Beim Sapim DS 14mm muss die Speiche mind. 2mm länger sein, da der Nippel im vorderen Teil 2mm kürzer als ein Standard Nippel ist. Der Sapim DS 16mm verhält sich dagegen wie ein normaler Nippel mit einem +3mm Gewinde am Ende."
        Label199.Text = "** Negative Werte stehen für eine Verlängerung, positive für eine Verkürzung. Nur bei langen Messingnippeln sollte man die Speichenlänge kürzer wählen, da sonst 1. das Gewinde der Speiche beschädigt wird und 2. kein Abriss des Nippels, wie bei Alu droht."
        ' "7mm Gewinde = 14 Gewindegänge" is also stated in Label92's tip, so the two texts must
        ' match.
        Label159.Text = "*** Bei Alu Nippel sollte aus Stabilitätsgründen die Speiche mind. bis zum Anfang Schlitz reichen (7mm Gewinde = 14 Gewindegänge), sonst könnte der Kopf abgeschert werden. Dieses Feld wird nur zur Gewichtsberechnung verwendet."
        'Tab5 Ergebnis
        Label72.Text = "Kreuzung"
        ' The lengths in this group are the geometric length minus half the hub hole, the nipple
        ' correction and the washers, rounded to 0.1 mm. They feed the weight, the elongation and
        ' the pitch values.
        GroupBox6.Text = "Ergebnis ohne Speichenlängung"
        Label129.Text = "Links"
        Label128.Text = "Rechts"
        lblresspoke1.Text = "Speichenlänge ohne Korrektur"
        Label95.Text = "Gewicht"
        GroupBox10.Text = "Korrekturfaktor"
        ' With chktirepress checked, Elongation stretches each spoke by its tension plus the
        ' air-pressure share, and warntire is appended. Unchecked, only the tension itself is
        ' used.
        lbltirepress.Text = "Reifendruck bei Speichenlängung berücksichtigen"
        chktirepress.Text = "ja/nein"
        ' Without the tyre, each spoke carries its tension plus 2π·H/(nl + nr), where H is the
        ' hoop force. The with-tyre boxes show the tension as calculated.
        lbltensionwotire.Text = "Vorspannung ohne Reifen"
        lbltensionwtire.Text = "Vorspannung mit Reifendruck"
        GroupBox5.Text = "Ergebnis mit Berücksichtung der Speichenlängung ohne montierten Reifen"
        ' The spring constant is E·A over the middle length, so 170000 · 3.14 / 280 gives about
        ' 1906 N per mm. With thick ends, the middle length excludes the head and end parts.
        Label106.Text = "Federkonstante c Mittelteil"
        ' The ends' elongation stays 0 unless thick ends is checked. Then each thick part
        ' stretches over its own length with π/4·Ø² of its own diameter, and the middle is
        ' shortened by both.
        Label64.Text = "Längung Speichen Mitte"
        Label78.Text = "Längung Speichen Enden"
        Label109.Text = "Längung Gesamt"
        ' The percentage is taken over the whole spoke length, to three decimals, so 0.5245 mm
        ' over 280 mm shows 0.187.
        Label6.Text = "Längung Prozent"
        Label28.Text = "Weitung Flansch+Speichenbogen"
        ' The rounding advice here matches lblrimcomment2: if the slot was empty at ERD
        ' measurement, do not round down. Change both together.
        Label92.Text = "Tipp: Bei Alunippel sollte Länge nicht zu kurz ausfallen, die Speiche generell min. bis Nippelschlitz reichen. 7mm Mindesteinschraubtiefe (14 Gewindeg.). Die gerund. Länge hängt davon ab wie der ERD gemessen wurde! Ist der Nippelschlitz bei ERD Messung leer, sollte die Speichenlänge nicht abgerundet werden. Umgekehrt nicht aufrunden."
        ' The exact length is the uncorrected length minus the middle and end elongation and the
        ' flange widening, so 296.7 − 0.52 − 0.3 ≈ 295.9.
        lblresspoke2.Text = "Exakte Speichenlänge mit Korrekt."
        ' The even length is Math.Round(exact/2)·2, and the colour depends on how far it lies
        ' below the exact length. 290.9 gives 290, 0.9 below, so orange. 289.2 rounds up to 290
        ' and stays black.
        lblresspoke3.Text = "Gerundet auf *gerade* Länge"
        ToolTip1.SetToolTip(lbltirepress, "Achtung: Vorspannungswerte gelten für aufgepumpten Reifen und Speichenlängen ohne Reifen wenn Checkbox aktiviert ist!")
        ToolTip1.SetToolTip(lblresspoke1, "Werte sind inkl. Nippelkorrekturwerte und evtl. Nabenaufnahmekorrekturwerte bei Straightpull.")
        ToolTip1.SetToolTip(lblresspoke2, "Speichenlänge mit Korrektur in Speichenlängung und Weitung am Flansch bzw. Bogen.")
        ' The text names 0.5 mm for orange and 1 mm for red. If the thresholds that colour the
        ' rounded lengths change, this text must change with them.
        ToolTip1.SetToolTip(lblresspoke3, "Es sind nicht zwangsweise gerade Längen bei Speichen zu verwenden, dies ist nur eine Hilfe bei der Auswahl, weil meist nur gerade Längen zur Auswahl stehen. Werte bei Abrundung ab 0.5mm in orange, ab 1mm in rot.")
        ToolTip1.SetToolTip(Label106, "Wieviel N sind notwendig um die Speiche um 1mm zu bewegen.")
        Label136.Text = "Links"
        'Rechts
        Label137.Text = "Rechts"
        Label24.Text = "Speichen unterkreuzt"
        Label161.Text = "Speichenlänge"
        ' The pitch is 1/(2·free length in m)·√(T/μ), with μ the weight in g over the length in
        ' mm, which equals kg/m. It is only shown when weight and free length are both above 0.
        Label142.Text = "Tonhöhe"
        ' The corrected pitch is the calculated one × 1.05 for spokes with thick ends and ÷ 1.02
        ' otherwise, so 300 Hz shows 315 or about 294.
        Label75.Text = "Tonhöhe korrigiert"
        ' The free length runs from the last crossing to the nipple. Without undercrossing, or at
        ' cross 0, it is the whole length minus the nipple's overlap.
        Label155.Text = "Freiliegende Speichenlänge"
        Label158.Text = "Speichengewicht"
        Label144.Text = "Speichenspannung"
        ToolTip1.SetToolTip(Label142, "Errechnung durch mathematische Formel")
        ToolTip1.SetToolTip(Label75, "Basiert auf Werten von Tensiometer")
        ToolTip1.SetToolTip(lbltensio, "Bestimmung der Speichenspannung mittels Tonhöhe. Stärker gespannte Speichen" + Environment.NewLine + "erzeugen einen höheren Ton als niedrig gespannte Speichen. Dies lässt sich nutzen" + Environment.NewLine + "um die Speichenspannung ohne Tensiometer zu bestimmen. Dazu die Speiche mittig mit" + Environment.NewLine + "dem Zeigefinger leicht zupfen (Speiche unter den Nagel) und dabei die Nachbarspeiche" + Environment.NewLine + "festhalten um diese am mitschwingen zu hindern, da sonst der Ton verfälscht wird." + Environment.NewLine + "Die genaue Tonhöhe lässt sich auch mit einem Smartphone erfassen z.B. via Android " + Environment.NewLine + "Spectrum Analyze App. Um die Töne genau zu erfassen, ist etwas Übung beim zupfen erforderlich. " + Environment.NewLine + "Für die Berechnung der Tonhöhe ist das genaue Gewicht der Speiche, Speichenlänge, " + Environment.NewLine + "Speichenspannung sowie die Kreuzungszahl erforderlich. Die korrigierte Tonhöhe basiert" + Environment.NewLine + "auf einen Vergleich mit einem Parktool Tensiometer und erzielt in Messreihen mit einer" + Environment.NewLine + "Speiche und verschiedenen Spannungen eine max. Abweichung von ca. durchschnittlich 5%." + Environment.NewLine + "Um die Genauigkeit des Aufnahmegeräts (Handy) festzustellen, auf dem PC einen 440Hz Ton." + Environment.NewLine + "abspielen lassen. Bisher gibt es keine Erfahrungswerte für Messerspeichen mit Kreuzung.")

        Label169.Text = "Speichenlänge"
        Label184.Text = "Speichenmodell"
        Label170.Text = "Speichengewicht 260mm"
        Label185.Text = "Speichengewicht"
        Label179.Text = "Tonhöhe gemessen"
        Label173.Text = "Freiliegende Speichenlänge"
        Label178.Text = "Speichenspannung"
        ToolTip1.SetToolTip(Label170, "Gewicht einer Speiche mit 260mm aus Tabelle")
        ToolTip1.SetToolTip(Label185, "Speichengewicht auf die echte Länge umgerechnet, wird automatisch errechnet")
        ToolTip1.SetToolTip(Label179, "Tonhöhe mit Android CheckSpoke ermitteln an langer freiliegender Speichenlänge")
        ToolTip1.SetToolTip(Label173, "Langer freiliegender Teil zwischen Kreuzungspunkt bis Anfang Nippel. Je kürzer desto höher der Ton.")

        'Meldungen
        warnestimateerd = "ERD korrekt? Auf ERD schätzen klicken um den geschätzen ERD zu sehen"
        ' calcspokelength joins warnings into warnmessage by plain concatenation, in the order it
        ' checks them, with nothing added between. The leading space or "#" each string brings is
        ' the only break.
        warnspokeanglel = "Tangentialer Winkel der linken Speichen höher als 90Grad!"
        warnspokeangler = "Tangentialer Winkel der rechten Speichen höher als 90Grad!"
        warnspokedistl = "Speichen links überlappen mit benachbarter Speiche am Speichenkopf!"
        warnspokedistr = "Speichen rechts überlappen mit benachbarter Speiche am Speichenkopf!"
        ' Several messages begin with a space, "#" or " #". These characters are part of the
        ' stored value and appear unchanged wherever the string is shown or joined.
        warnhubchange = " Nicht vergessen: Anzahl Speichen und Kreuzung prüfen!"
        ' This is appended when the left tension exceeds its elastic limit, the typed value times
        ' the area. The drive version below is appended when tension plus the riding load exceeds
        ' it.
        warnmaxlefttension = " Vorspannung links über elastischen Bereich!"
        warnmaxlefttensiondrive = " Vorspannung links im Fahrbetrieb höher als elastischer Bereich!"
        warnmaxrighttension = " Vorspannung rechts über elastischen Bereich!"
        warnmaxrighttensiondrive = " Vorspannung rechts im Fahrbetrieb höher als elastischer Bereich!"
        ' The 6500N in this text must match the limit that triggers the warning wherever that
        ' comparison is made.
        warnrimtension = "Vorspannung ungewöhnlich hoch an Felge! Kompression > 6500N"
        ' The trailing space separates this header from the entries that follow it. The entries
        ' below each carry their own leading " #".
        warnpreheader = "Bitte alle notwendigen Parameter eingeben! Es fehlen: "
        ' Only the right-side spoke tension has a "missing" text here. There is no left-side
        ' counterpart among these strings.
        warnmissspoketension = "# Speichenspannung rechts fehlt"
        ' These checks run only after the geometry passed. Their messages therefore show behind
        ' the header followed by any warnings already collected.
        warnmissleftemod = "# E-Modul links fehlt"
        warnmissrightemod = "# E-Modul rechts fehlt"
        warnmissleftspokearea = "# Querschnittsfläche Mittelteil links fehlt"
        warnmissrightspokearea = "# Querschnittsfläche Mittelteil rechts fehlt"
        ' The same statement is made in lbltirepress's tooltip. Keep the wording in line.
        warntire = "# Vorspannung gilt für aufgepumpten Reifen, Speichenlängen ohne Reifen!"
        ' This text ties the missing hub width to the A/B measuring choice, which lblwlwr's
        ' tooltip also says needs the axle width.
        warnmisshubwidth = " # Einbaubreite Nabe fehlt, weil Abstand A/B gewählt wurde"
        ' This is appended when the lateral angle passes 10°.
        warnnippleanglel = "# Nippelneigung links sehr hoch"
        warnnippleangler = "# Nippelneigung rechts sehr hoch"
        ' The geometry messages are collected first. Any of them stops calcspokelength before a
        ' length is shown, and the status text becomes the header followed by the list.
        warnmisserd = " # Felge ERD"
        warnmisstk = " # Nabenteilkreisdurchmesser P.C.D. (d)"
        warnmisswlwr = " # Flansch Mitte-Naben Mitte (WL/WR)"
        warnmisshubhole = " # Speichenlochdurchmesser Nabe (S)"
        warnmisslace = " # Kreuzung"
        warnmissspokecount = " # Anzahl Speichen"
        warnmissrimhole = "# Felgenlochzahl fehlt"
        warnloadnosetup = "Keine Setup-Datei: "
        warnloadmissing = "Setup geladen, es fehlen Werte für:"

        'Dialog3
        My.Forms.Dialog3.chkdisableautoupdatenotification.Text = "Benachrichtigung deaktivieren"

    End Sub


    ''' <summary>
    ''' The English counterpart of Langde: the same members in the same order.
    ''' </summary>
    Private Sub Langen()
        ' Nothing here recalculates, so result boxes keep their numbers until the next
        ' calculation. As in Langde, only the checked states of the two language items are
        ' touched.
        DeutschToolStripMenuItem.Checked = False
        EnglishToolStripMenuItem.Checked = True
        HelpToolStripMenuItem.Text = "Help"
        LanguageToolStripMenuItem.Text = "Language"
        DeutschToolStripMenuItem.Text = "German"
        EnglishToolStripMenuItem.Text = "English"
        OldHubFormatToolStripMenuItem.Text = "Old spokomat.ini (hub A/B)"
        TabControl1.TabPages(0).Text = "Rim"
        TabControl1.TabPages(1).Text = "Hub"
        TabControl1.TabPages(2).Text = "Spokes"
        TabControl1.TabPages(3).Text = "Nipples"
        TabControl1.TabPages(4).Text = "Elongation"
        TabControl1.TabPages(5).Text = "Calculation"
        AutomatischeUpdatesToolStripMenuItem.Text = "Check for updates automatically"
        UpdateToolStripMenuItem.Text = "Check whether a new version is available"
        PopupInstallerToolStripMenuItem.Text = "Show updater when a new version is available"
        OpenDataFolderToolStripMenuItem.Text = "Open data folder"
        AboutToolStripMenuItem.Text = "About Spokomat"
        SpendenToolStripMenuItem.Text = "Donate"
        NabeOffsetConvertToolStripMenuItem.Text = "Hub Offset Convert"

        cmbrimmodel.Text = "<- Choose size first"
        GroupBox3.Text = "Rim"
        ' This text is the same in both languages, so a switch leaves the check box unchanged.
        chk3mmerd.Text = "+3mm add? (SSD/++)"
        lbloffset.Text = "Total offset from asym. rim holes or off-centre dishing (L/R)"
        lblrimweight.Text = "Weight"
        lblpairedrim.Text = "Paired spoking (rim only)"
        chkpairedrim.Text = "yes/no"
        lblpairedrimdistance.Text = "Hole distance"
        lblrimcompression.Text = "Load from spoke tension + tyre pressure"
        lblrimcomment.Text = "ERD is not always 100% exact, it refers to standard nipples!"
        lblrimcomment2.Text = "Makers such as Alex, Mavic, Newmen, NoTubes, Remerx, Spank, WTB need" + Environment.NewLine + "+2-3mm, because the seat on the rim is measured (spoke support diameter, ++)." + Environment.NewLine + "Typically +1,5mm per nipple result if the thread is not fully used." + Environment.NewLine + "With DT, FRM, Pacenti, Velocity no addition is needed. It is best" + Environment.NewLine + "to measure the ERD yourself beforehand and compare it with rims of similar" + Environment.NewLine + "height and the same size. The slot in a 12mm nipple is usually" + Environment.NewLine + "empty to half full when measuring; in the first case the spoke lengths" + Environment.NewLine + "should not be rounded down. It is *not* recommended to measure the ERD to" + Environment.NewLine + "the top edge of the nipple, as there is then sometimes too little reserve."
        ToolTip1.AutoPopDelay = 30000
        ToolTip1.SetToolTip(lblerd, "This is the value used for the calculation, taking into account any correction factors below.")
        ToolTip1.SetToolTip(lbloffset, "How far are the spoke holes in the rim offset sideways?")
        ToolTip1.SetToolTip(numleftoffset, "How far are the spoke holes in the rim offset sideways for the left spokes?" + Environment.NewLine + "Positive value if the hole moves closer to the flange, the spoke gets shorter and the lateral angle smaller." + Environment.NewLine + "Negative value for longer spokes, the angle gets higher." + Environment.NewLine + "Example Ryde Trace (asym. drilling) front wheel: L -3, R +3 - rear wheel: L +3, R -3" + Environment.NewLine + "or e.g. generally symmetrically offset holes: +2" + Environment.NewLine + "For EVO6 a value of L +3, R -3 is given (without rim offset)")
        ToolTip1.SetToolTip(numrightoffset, "How far are the spoke holes in the rim offset sideways for the right spokes?" + Environment.NewLine + "Positive value if the hole moves closer to the flange, the spoke gets shorter and the lateral angle smaller." + Environment.NewLine + "Negative value for longer spokes, the angle gets higher." + Environment.NewLine + "Example Ryde Trace (asym. drilling) front wheel: L -3, R +3 - rear wheel: L +3, R -3" + Environment.NewLine + "or e.g. generally symmetrically offset holes: +2" + Environment.NewLine + "For EVO6 a value of L +3, R -3 is given (without rim offset)")
        ToolTip1.SetToolTip(cmbrimmodel, "All ERD values are makers' figures unless stated otherwise!")
        ToolTip1.SetToolTip(lblrimhole, "The chosen value is entered automatically in the Spokes tab.")
        ToolTip1.SetToolTip(chk3mmerd, "This checkbox adds 3mm to the maker's value, because of" + Environment.NewLine + "different measuring methods (ERD vs. spoke support diameter)." + Environment.NewLine + "Caution: With e.g. DT and Velocity no 3mm addition is needed." + Environment.NewLine + "With the spoke support diameter, also called ++, the" + Environment.NewLine + "maker measures only to the rim bed." + Environment.NewLine + "The ERD, however, goes at least to the nipple slot." + Environment.NewLine + "Mavic was the first maker to state the rim bed." + Environment.NewLine + "Mavic Support Spoke Diameter + 2x1.5mm nipple = ERD.")
        ToolTip1.SetToolTip(chkerdaddcustom, "This checkbox adds a user-defined value to the maker's value." + Environment.NewLine + "Ryde rims in particular often have far too low an ERD.")
        ToolTip1.SetToolTip(lblpairedrim, "Rims on which 2 rim holes are moved closer together.")
        ToolTip1.SetToolTip(lblpairedrimdistance, "The hole distance between the holes lying close together.")
        ToolTip1.SetToolTip(lblrimthick, "The wall thickness of the rim is usually 2-3mm." + Environment.NewLine + "Very thin-walled rims about 2mm," + Environment.NewLine + "while deep-section rims often have about 3mm." + Environment.NewLine + "Up to 5mm possible with carbon rims." + Environment.NewLine + "With eyelets add about 0.5mm inside." + Environment.NewLine + "For more exact results the value has to be corrected.")
        ToolTip1.SetToolTip(lblrimheight, "The profile height is usually given by the maker without eyelets." + Environment.NewLine + "If not, reduce the measure by about 0.8mm.")
        ToolTip1.SetToolTip(lblodrim, "The outer diameter is estimated from the ETRTO figures on the rim bed (+11-12mm)." + Environment.NewLine + " For more exact results the value has to be corrected." + Environment.NewLine + "Rims with very low sidewalls such as NoTubes Flow Ex, Ryde Trace or Spank Spike have up to 3mm less (+9mm).")
        ToolTip1.SetToolTip(lblerdestimate, "The value is for comparison only and is not used for the calculation." + Environment.NewLine + "Calculation: OD - 2x rim height + 2x wall thickness + 2x1.5mm nipple (spoke to slot)")
        ToolTip1.SetToolTip(chkerdestimate, "For comparison, whether the ERD seems plausible. The ERD is estimated from profile height and ETRTO.")
        chkerdestimate.Text = "Estimate ERD from profile height"
        lblrimheight.Text = "Profile height (without eyelet)"
        lblodrim.Text = "Outer diameter rim"
        lblrimthick.Text = "Wall thickness incl. eyelet inside"
        lblerdestimate.Text = "ERD estimated (display only)"
        lblerddifference.Text = "Difference to ERD"
        cmbhubmodel.Text = "<- Choose front/rear first"
        GroupBox4.Text = "Hub"
        lblold.Text = "Axle width OLD"
        cmdhubsize.Text = "Measure the hub correctly?"
        Label122.Text = "Right"
        Label123.Text = "Left"
        lbltk.Text = "Hub pitch circle diameter P.C.D. (d)"
        lblwlwr.Text = "Hub outside - flange centre (A/B)"
        lblwl2wr2.Text = "Flange centre - hub centre (WL/WR)"
        lblhubhole.Text = "Spoke hole diameter (S)"
        lblhubelongation.Text = "Widening flange and bend"
        lblflangewidth.Text = "Flange thickness"
        lblhubcor.Text = "Correction length hub seat"
        Label149.Text = "Note: The measures the calculator needs are almost always identical for 135 and 142mm" + Environment.NewLine + "axles. Measuring again is recommended as a check."
        Label191.Text = "For straightpull: cross +0.5x, spoke hole diam. = 0."

        ToolTip1.SetToolTip(lblold, "Fitting width of the hub, e.g. front wheel 100mm." + Environment.NewLine + "Not needed for the calculation via W/L!")
        ToolTip1.SetToolTip(lbltk, "Distance from hole centre to hole centre. Measure exactly!")
        ToolTip1.SetToolTip(lblwlwr, "This measure is given from the outside to the centre of the flange. Easy to measure. Axle width is needed.")
        ToolTip1.SetToolTip(lblwl2wr2, "This measure is now used as the standard, but is difficult to measure." + Environment.NewLine + "Can be calculated from the values distance hub outside to flange centre and axle width.")
        ToolTip1.SetToolTip(lblflangewidth, "Only used to correct the flange distance, e.g. for radial spoking.")
        ToolTip1.SetToolTip(lblhubhole, "Normal values 2,4 - 2,6mm. Set to 0mm for straightpull.")
        ToolTip1.SetToolTip(lblhubcor, "How far is the spoke offset from the centre." + Environment.NewLine + "Only needed for straightpull and tangential angling." + Environment.NewLine + "Calculated from width of flange seat / 2 - 1mm spoke head." + Environment.NewLine + "May differ slightly with recessed spoke heads" + Environment.NewLine + "Example: Novatec 1mm, Mavic old 2mm, Mavic new 4mm.")
        ToolTip1.SetToolTip(lblstraightpull, "Straightpull needs spokes without a bend! Cannot be combined with 2:1 spoking!")
        ToolTip1.SetToolTip(lblhubelongation, "Only needed for J-bend spokes." + Environment.NewLine + "Denotes the elongation from widening of the bend and expansion of the flange." + Environment.NewLine + "Only calculated when the elongation calculation is enabled.")
        ToolTip1.SetToolTip(lblhuboffset, "For information only." + Environment.NewLine + "States how many mm the flange is offset from the axle centre.")
        ' With this box checked and no straight pull, calcspokelength writes the left cross into
        ' the right cross box before reading either.
        chkspokecentral.Text = "Same spokes L/R"
        GroupBox1.Text = "Spokes"
        Label125.Text = "Left"
        Label124.Text = "Right"
        ' The cross box is read in the current culture, so where the point is the decimal mark,
        ' 2.5 must be typed with a point, though the label writes "2,5x".
        lbllace.Text = "Cross (add +0.5x for straightpull!)"
        Label11.Text = "Number of spokes"
        Label88.Text = "Spoke model"
        lblspokeweight.Text = "Weight per spoke (std 260mm)"
        lblspokehead.Text = "Ø head / distance neighbouring spoke"
        lblspokevendortension.Text = "Tensile strength maker's figure"
        GroupBox8.Text = "Calculated values"
        lblspoketensioncalc.Text = "Chosen tension"
        lblstress.Text = "Load while riding"
        Label120.Text = "N compression"
        Label121.Text = "N tension"
        lblmaxspoketension.Text = "Elastic limit"
        lblbreaktensionvendor.Text = "Tensile strength maker's figure absolute"
        lblbreaktensionmeasured.Text = "Tensile strength measured"
        lblspoketensionpercent.Text = "Spoke tension share L/R"
        lblanglea.Text = "Angle alpha/beta/delta"
        Label69.Text = "Lateral angle"
        Label57.Text = "Calculate spoke elongation?"
        lblspokeheadinside.Text = "All spokes with head inside?"
        lblspokeheadoutside.Text = "All spokes with head outside"
        chktwotoonespoking.Text = "2:1 spoke distribution rear (rim hole count needed, no straightpull possible!)"
        ToolTip1.SetToolTip(lbllace, "For straightpull e.g. 2,5x or paired spoking decimal values are needed." + Environment.NewLine + "Paired spoking with spoke holes offset by 15 degrees: 24 spokes 2,25x or 1,25x, 20 spokes 2,29x or 1,29, 16 spokes 1,33x. At 20 degrees: 16 spokes 1,275x.")
        ToolTip1.SetToolTip(lblspoketensioncalc, "In the left half the value is relative per 1mm² and on the right absolute in N." + Environment.NewLine + "The maximum tension is normally about 1200N." + Environment.NewLine + "Very old and light rims sometimes only 900N." + Environment.NewLine + "For road wheels with few spokes up to ~1600N are possible too.")
        ToolTip1.SetToolTip(lblspoketensionpercent, "Shows the distribution of spoke tension L/R as a ratio.")
        ToolTip1.SetToolTip(lblspokeweight, "Always give values per spoke at 260mm spoke length," + Environment.NewLine + "it is then scaled to the final length of the spoke.")
        ToolTip1.SetToolTip(lblspokehead, "Experimental: left value diameter of the spoke head. Right value shows the distance of the spoke to the neighbouring spoke head.")
        ToolTip1.SetToolTip(lblspokevendortension, "This value is not absolute (so relative), it applies to 1mm² spoke area.")
        ToolTip1.SetToolTip(lblspokeheadinside, "This is recommended for radial spoking or generally when all spokes are threaded into the flange in one direction." + Environment.NewLine + "The flange distance thereby widens virtually by half a flange width per side.")
        ToolTip1.SetToolTip(lblspokeheadoutside, "Caution: If the spokes are threaded into the flange this way, the lateral angle and the lateral stiffness are lower." + Environment.NewLine + "The flange distance thereby narrows virtually by half a flange width per side.")
        ToolTip1.SetToolTip(lblanglea, "At which angle the spokes run to the hub." + Environment.NewLine + "For angle alpha the reference point is the centre between a spoke pair and the spoke itself." + Environment.NewLine + "Angle delta is the tangential exit angle of the spoke from the hub.")
        ToolTip1.SetToolTip(lblmaxspoketension, "Maximum  spoke tension in the elastic range without regard to the rim." + Environment.NewLine + "DT and Sapim reach about 85% and 70% of the maximum tensile strength stated by the maker." + Environment.NewLine + "Value is multiplied by the cross-sectional area.")
        ToolTip1.SetToolTip(lblbreaktensionvendor, "Maximum tensile strength according to the maker in the plastic range within uniform elongation and before elongation at break." + Environment.NewLine + "Tensile strength of the spoke in N/mm² x cross-sectional area.")
        ToolTip1.SetToolTip(lblbreaktensionmeasured, "Maximum measured tensile strength from the force/displacement diagram." + Environment.NewLine + "Values derived from measuring DT Aerolite and Sapim CX-Ray." + Environment.NewLine + "The actually measured tensile strength is 14% above the maker's figure for DT Aerolite and 6% for Sapim CX-Ray." + Environment.NewLine + "With other spokes the values could be wrong, but the material grade is unchanged." + Environment.NewLine + "The values are shown for information only and are meant to show that DT states its figures somewhat lower." + Environment.NewLine + "The different makers' figures mean that the factors for the elastic limit differ so much (Sapim 70% vs. DT 85%)")
        ToolTip1.SetToolTip(chktwotoonespoking, "Special mode to calculate spoke lengths for 2:1, typically" + Environment.NewLine + "the drive side has twice as many spokes as the left. Does not work with straightpull!" + Environment.NewLine + "Needs the odd rim hole count, e.g. 21." + Environment.NewLine + "Changes angle alpha on the right side." + Environment.NewLine + "Works only on the rear wheel!")
        ToolTip1.SetToolTip(lblstress, "According to DT http://www.freepatentsonline.com/EP1169182.html :" + Environment.NewLine + "The load in kg is spread over 1/5 of the spokes, on tension and compression spokes each" + Environment.NewLine + "e.g. 900N(92kg), 32 spokes would be 3 tension spokes of 300N and 3 compression spokes of 300N.")
        GroupBoxLength.Text = "Parameters for spoke elongation"
        Label63.Text = "Left"
        Label77.Text = "Right"
        lblemod.Text = "E-modulus spoke"
        Label62.Text = "Thickened ends"
        chkleftspokethickends.Text = "yes/no"
        chkrightspokethickends.Text = "yes/no"
        Label39.Text = "Length thickened head part"
        Label41.Text = "Diameter head part Ø"
        Label79.Text = "Length thickened lower part"
        Label70.Text = "Diameter lower part Ø"
        Label56.Text = "Bladed spokes"
        chkleftspokeblade.Text = "yes/no"
        chkrightspokeblade.Text = "yes/no"
        Label44.Text = "Width middle part"
        Label45.Text = "Thickness middle part"
        Label40.Text = "Diameter middle part Ø"
        Label59.Text = "Cross-sectional area middle part"
        ToolTip1.SetToolTip(lblemod, "Sapim AISI302 X3 CrNiN 18/8, DT X12 CrNi 18/10 approx 170000N/mm²" + Environment.NewLine + "Determined from force/displacement diagram DT Aerolite and Sapim CX-Ray")
        GroupBox2.Text = "Nipples"
        Label127.Text = "Left"
        Label126.Text = "Right"
        Label14.Text = "Shortening spoke length **"
        lblnipplevendor.Text = "Nipple *"
        lblnipplemat.Text = "Material ***"
        lblnippleshims.Text = "Nipple washer thickness"
        cmbleftnipplemat.Items.Clear()
        cmbleftnipplemat.Items.Add("Aluminium")
        ' "Brass" takes index 1 as "Messing" does, so the weight rule, 0.4 g only at index 0,
        ' gives the same result in both languages.
        cmbleftnipplemat.Items.Add("Brass")
        cmbleftnipplemat.Text = "Brass"
        cmbrightnipplemat.Items.Clear()
        cmbrightnipplemat.Items.Add("Aluminium")
        cmbrightnipplemat.Items.Add("Brass")
        cmbrightnipplemat.Text = "Brass"
        ToolTip1.SetToolTip(Label14, "Positive values stand for a shortening, negative for a lengthening.")
        ToolTip1.SetToolTip(lblnipplevendor, "Only choose special nipples such as Sapim DS, DT Squorx if the ERD was measured with standard nipples!")
        ToolTip1.SetToolTip(lblnipplemat, "Alu nipples can only be tightened to a limited degree and are more sensitive to corrosion." + Environment.NewLine + "Used for the weight calculation.")
        ToolTip1.SetToolTip(lblnippleshims, "Washers, e.g. Sapim, are used with rims without eyelets and high spoke tensions or thin rim beds." + Environment.NewLine + "Standard Sapim 0,5mm, MG/HM 0.7mm, PHR 0.9mm." + Environment.NewLine + "DT states the ERD incl. washers, Newmen only since end of 22.")
        Label15.Text = "Only change the nipples if the ERD was measured with different (standard) nipples! So for Syntace rims do *not* choose the ABS nipples!"
        Label20.Text = "Only change washers if the ERD was measured without them. DT already states the ERD with washers. Newmen does this from 2022."
        Label147.Text = "* With DT 14mm and Sapim 16mm the thread starts 1mm earlier, with DT 16mm 2mm earlier. With the Sapim DS 14mm the spoke must be at least 2mm longer, as the nipple is 2mm shorter in its front part than a standard nipple. The Sapim DS 16mm on the other hand behaves like a normal nipple with a +3mm thread at the end."
        Label199.Text = "** Negative values stand for a lengthening, positive for a shortening. Only with long brass nipples should one choose the spoke length shorter, as otherwise 1. the thread of the spoke is damaged and 2. the nipple does not threaten to tear off, as with alu."
        Label159.Text = "*** With alu nipples the spoke should for stability reach at least to the start of the slot (7mm thread = 14 thread turns), otherwise the head could be sheared off. This field is only used for the weight calculation."
        Label72.Text = "Cross"
        GroupBox6.Text = "Result without spoke elongation"
        Label129.Text = "Left"
        Label128.Text = "Right"
        lblresspoke1.Text = "Spoke length without correction"
        Label95.Text = "Weight"
        GroupBox10.Text = "Correction factor"
        lbltirepress.Text = "Consider tyre pressure in spoke elongation"
        chktirepress.Text = "yes/no"
        lbltensionwotire.Text = "Tension without tyre"
        lbltensionwtire.Text = "Tension with tyre pressure"
        GroupBox5.Text = "Result taking spoke elongation into account without mounted tyre"
        Label106.Text = "Spring constant c middle part"
        Label64.Text = "Elongation spokes middle"
        Label78.Text = "Elongation spokes ends"
        Label109.Text = "Elongation total"
        Label6.Text = "Elongation percent"
        Label28.Text = "Widening flange+spoke bend"
        Label92.Text = "Tip: With alu nipples the length should not turn out too short, the spoke should generally reach at least to the nipple slot. 7mm minimum thread engagement (14 thread turns). The rounded length depends on how the ERD was measured! If the nipple slot was empty when measuring the ERD, the spoke length should not be rounded down. Conversely do not round up."
        lblresspoke2.Text = "Exact spoke length with correct."
        lblresspoke3.Text = "Rounded to *even* length"
        ToolTip1.SetToolTip(lbltirepress, "Caution: Tension values apply to the inflated tyre and spoke lengths without tyre when the checkbox is enabled!")
        ToolTip1.SetToolTip(lblresspoke1, "Values incl. nipple correction values and any hub seat correction values for straightpull.")
        ToolTip1.SetToolTip(lblresspoke2, "Spoke length with correction for spoke elongation and widening at the flange or bend.")
        ' Ties go to the even quotient, Math.Round's default. An exact 293.0 halves to 146.5,
        ' rounds to 146 and gives 292, a full 1 mm below, so red.
        ToolTip1.SetToolTip(lblresspoke3, "Even lengths do not necessarily have to be used for spokes, this is only an aid to the choice, because mostly only even lengths are available. Values rounded down by 0.5mm or more in orange, by 1mm or more in red.")
        ToolTip1.SetToolTip(Label106, "How many N are needed to move the spoke by 1mm.")
        Label136.Text = "Left"
        Label137.Text = "Right"
        Label24.Text = "Spokes crossed under"
        Label161.Text = "Spoke length"
        Label142.Text = "Pitch"
        Label75.Text = "Pitch corrected"
        Label155.Text = "Free spoke length"
        Label158.Text = "Spoke weight"
        Label144.Text = "Spoke tension"
        ToolTip1.SetToolTip(Label142, "Calculated by mathematical formula")
        ToolTip1.SetToolTip(Label75, "Based on values from a tensiometer")
        ToolTip1.SetToolTip(lbltensio, "Determining spoke tension by pitch. More tightly tensioned spokes" + Environment.NewLine + "produce a higher tone than low-tensioned spokes. This can be used" + Environment.NewLine + "to determine spoke tension without a tensiometer. To do so, pluck the spoke in the middle" + Environment.NewLine + "lightly with the index finger (spoke under the nail) while holding the neighbouring spoke" + Environment.NewLine + "to keep it from vibrating along, as otherwise the tone is falsified." + Environment.NewLine + "The exact pitch can also be captured with a smartphone, e.g. via the Android " + Environment.NewLine + "Spectrum Analyze app. Capturing the tones exactly takes some practice in plucking. " + Environment.NewLine + "Calculating the pitch needs the exact weight of the spoke, spoke length, " + Environment.NewLine + "spoke tension and the cross count. The corrected pitch is based" + Environment.NewLine + "on a comparison with a Parktool tensiometer and in series of measurements with one" + Environment.NewLine + "spoke and various tensions reaches a max. deviation of about 5% on average." + Environment.NewLine + "To check the accuracy of the recording device (phone), play a 440Hz tone on the PC." + Environment.NewLine + "So far there are no empirical values for bladed spokes with crossing.")

        Label169.Text = "Spoke length"
        Label184.Text = "Spoke model"
        Label170.Text = "Spoke weight 260mm"
        Label185.Text = "Spoke weight"
        Label179.Text = "Pitch measured"
        Label173.Text = "Free spoke length"
        Label178.Text = "Spoke tension"
        ToolTip1.SetToolTip(Label170, "Weight of a spoke at 260mm from the table")
        ToolTip1.SetToolTip(Label185, "Spoke weight converted to the real length, calculated automatically")
        ToolTip1.SetToolTip(Label179, "Determine pitch with Android CheckSpoke on the long free spoke length")
        ToolTip1.SetToolTip(Label173, "Long free part between crossing point and start of nipple. The shorter, the higher the tone.")

        ' This is appended when the estimate and the ERD differ by more than 5 mm either way, for
        ' example 558 against 552.
        warnestimateerd = "ERD correct? Click on estimate ERD to see the estimated ERD"
        warnspokeanglel = "Tangential angle of the left spokes higher than 90 degrees!"
        warnspokeangler = "Tangential angle of the right spokes higher than 90 degrees!"
        warnspokedistl = "Left spokes overlap with neighbouring spoke at the spoke head!"
        warnspokedistr = "Right spokes overlap with neighbouring spoke at the spoke head!"
        warnhubchange = " Don't forget: check number of spokes and cross!"
        warnmaxlefttension = " Left tension above elastic range!"
        warnmaxlefttensiondrive = " Left tension while riding higher than elastic range!"
        warnmaxrighttension = " Right tension above elastic range!"
        warnmaxrighttensiondrive = " Right tension while riding higher than elastic range!"
        warnrimtension = "Tension unusually high at rim! Compression > 6500N"
        ' calcspokelength reads these strings each time it runs. After a language switch, the
        ' status bar keeps its old text until the next calculation.
        warnpreheader = "Please enter all necessary parameters! Missing: "
        ' Only the right tension is typed, and the left one is derived from it, so this is the one
        ' tension input that can be missing.
        warnmissspoketension = "# Right spoke tension missing"
        warnmissleftemod = "# Left E-modulus missing"
        warnmissrightemod = "# Right E-modulus missing"
        warnmissleftspokearea = "# Left cross-sectional area middle part missing"
        warnmissrightspokearea = "# Right cross-sectional area middle part missing"
        ' This is appended whenever chktirepress is checked, not on a threshold.
        warntire = "# Tension applies to inflated tyre, spoke lengths without tyre!"
        warnmisshubwidth = " # Hub fitting width missing, because distance A/B was chosen"
        warnnippleanglel = "# Left nipple tilt very high"
        warnnippleangler = "# Right nipple tilt very high"
        ' With ERD and spoke count missing, the status reads "Please enter all necessary
        ' parameters! Missing:  # Rim ERD # Number of spokes". Items are added in the order ERD,
        ' P.C.D., W, hole, cross, count, rim holes.
        warnmisserd = " # Rim ERD"
        warnmisstk = " # Hub pitch circle diameter P.C.D. (d)"
        warnmisswlwr = " # Flange centre - hub centre (WL/WR)"
        warnmisshubhole = " # Hub spoke hole diameter (S)"
        warnmisslace = " # Cross"
        warnmissspokecount = " # Number of spokes"
        ' This is reported when 2:1 is checked and the rim hole count is even, not whole, or
        ' empty, since Num gives 0 for empty text.
        warnmissrimhole = "# Rim hole count missing"
        warnloadnosetup = "Not a setup file: "
        warnloadmissing = "Setup loaded, values missing for:"

        ' Setting Text does not raise CheckedChanged, so My.Settings.AutoInstallPopup and the
        ' popup menu item keep their state.
        My.Forms.Dialog3.chkdisableautoupdatenotification.Text = "Disable notification"
    End Sub


End Class
