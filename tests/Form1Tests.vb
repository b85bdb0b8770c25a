Imports System.ComponentModel
Imports System.Reflection

' Fahrt mit 300 Zeilen: Zeit ab 10000 ms in Schritten von 10, V = Zeile, Zusatz = 300 - Zeile,
' Auto bei (Zeile, 2·Zeile), Objekt bis Zeile 150 bei (Zeile + 3, 2·Zeile + 4), danach 0/0.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' The form under test. The test runner builds a new instance of this class for each test, so
    ''' every test starts with a freshly shown form.
    ''' </summary>
    Dim Fenster As Form1
    ''' <summary>
    ''' The GUID makes the file name unique per instance, so tests running side by side never share
    ''' a CSV. Dispose deletes the file again.
    ''' </summary>
    Dim Datei As String = IO.Path.Combine(IO.Path.GetTempPath(), "FahrMalTest" & Guid.NewGuid().ToString("N") & ".csv")

    Public Sub New()
        ' The expected label texts such as "10.890 s" and "Abstand 5.0 m" use a dot as the decimal
        ' separator. Without the invariant culture they fail on machines whose culture writes a
        ' comma.
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
        Dim Inhalt As New Text.StringBuilder("Zeit;V;Zusatz;X;Y;OX;OY;Konst" & vbLf)
        For i = 1 To 300
            ' Row 150 gets object (153, 304). From row 151 on the object is 0/0, which the
            ' distance label shows as "nicht def.".
            Dim Objekt As String = If(i <= 150, (i + 3) & ";" & (2 * i + 4), "0;0")
            ' Row 1 becomes "10000;1;299;1;2;4;6;7" and row 300 becomes
            ' "12990;300;0;300;600;0;0;7". The eighth column is always 7, which gives the
            ' constant-column test its data.
            Inhalt.Append((10000 + (i - 1) * 10) & ";" & i & ";" & (300 - i) & ";" & i & ";" & (2 * i) & ";" & Objekt & ";7" & vbLf)
        Next i
        IO.File.WriteAllText(Datei, Inhalt.ToString())
        Fenster = New Form1()
        ' Showing the form gives the picture boxes real on-screen sizes. The first test checks
        ' those sizes, and Gefaerbt clips its search to them.
        Fenster.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Fenster.Close()
        Fenster.Dispose()
        IO.File.Delete(Datei)
    End Sub

    Private Sub Laden()
        Fenster.LadeDialog.FileName = Datei
        ' Calling the protected OnFileOk through reflection runs the form's FileOk handling
        ' without opening a modal dialog. FileName must be set first so the handler reads the
        ' temporary file.
        GetType(FileDialog).GetMethod("OnFileOk", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Fenster.LadeDialog, {New CancelEventArgs()})
    End Sub

    ''' <summary>
    ''' The text boxes take 1-based column numbers from the numbered list. The defaults map Zeit=1,
    ''' V=2, Zusatz=3, X=4, Y=5, OX=6, OY=7. Loading runs first so the list exists before
    ''' VariablenKnopf is clicked.
    ''' </summary>
    Private Sub Uebernehmen(Optional Speed As String = "2", Optional Zusatz As String = "3", Optional AutoX As String = "4")
        Laden()
        Fenster.ZeitBox.Text = "1"
        Fenster.SpeedBox.Text = Speed
        Fenster.ZusatzBox.Text = Zusatz
        Fenster.AutoXBox.Text = AutoX
        Fenster.AutoYBox.Text = "5"
        Fenster.ObjektXBox.Text = "6"
        Fenster.ObjektYBox.Text = "7"
        Fenster.VariablenKnopf.PerformClick()
    End Sub

    Private Sub FahrenStarten()
        Uebernehmen()
        ' Playback is limited to rows 121 through 170.
        Fenster.StartSprungBox.Text = "121"
        Fenster.StoppSprungBox.Text = "170"
        Fenster.MalPlayKnopf.PerformClick()
    End Sub

    ''' <summary>
    ''' The four values fill the boxes in the same order in which
    ''' Fahren_zeigt_Grenzen_Position_und_Abstand reads them back.
    ''' </summary>
    Private Sub Skalieren(XMax As String, XMin As String, YMax As String, YMin As String)
        Fenster.FahrMinXBox.Text = XMax
        Fenster.FahrMaxXBox.Text = XMin
        Fenster.FahrMaxYBox.Text = YMax
        Fenster.FahrMinYBox.Text = YMin
        Fenster.SkalierKnopf.PerformClick()
    End Sub

    Private Shared Sub Ticken(Uhr As Timer, Optional Anzahl As Integer = 1)
        For i = 1 To Anzahl
            ' Invoking the protected OnTick runs the Tick handler synchronously. Tests advance one
            ' step at a time, independent of the timer interval and of real time.
            GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Uhr, {EventArgs.Empty})
        Next i
    End Sub

    Private Shared Function Gefaerbt(Box As PictureBox, x As Integer, y As Integer, Farbe As Func(Of Color, Boolean)) As Boolean
        Dim Bild As Bitmap = Box.Image
        ' Searches a 15×15 pixel window around (x, y), clipped to the visible box size rather than
        ' the 2000×800 image. This tolerates a few pixels of offset in where a mark is drawn. It
        ' returns True at the first matching pixel.
        For i = Math.Max(0, x - 7) To Math.Min(Box.Width - 1, x + 7)
            For j = Math.Max(0, y - 7) To Math.Min(Box.Height - 1, y + 7)
                If Farbe(Bild.GetPixel(i, j)) Then Return True
            Next j
        Next i
        Return False
    End Function

    Private Shared Function Rot(Box As PictureBox, x As Integer, y As Integer) As Boolean
        Return Gefaerbt(Box, x, y, Function(c) c.R > 150 And c.G < 100 And c.B < 100)
    End Function

    Private Shared Function Schwarz(Box As PictureBox, x As Integer, y As Integer) As Boolean
        Return Gefaerbt(Box, x, y, Function(c) c.R < 100 And c.G < 100 And c.B < 100)
    End Function

    <Fact>
    Public Sub Start_legt_Bildfelder_mit_Bildern_an()
        Assert.Equal(100, Fenster.SpeedPictureBox.Height)
        For Each Box In {Fenster.SpeedPictureBox, Fenster.ZusatzPictureBox, Fenster.KartePictureBox, Fenster.FahrenPictureBox}
            ' Each image is larger than its box in both directions.
            Assert.Equal(New Size(2000, 800), Box.Image.Size)
            Assert.True(Box.Width > 0 And Box.Width < 2000 And Box.Height > 0 And Box.Height < 800)
        Next
    End Sub

    <Fact>
    Public Sub Laden_listet_Kopfzeile_nummeriert()
        Laden()
        Assert.Equal({"1 Zeit", "2 V", "3 Zusatz", "4 X", "5 Y", "6 OX", "7 OY", "8 Konst"}, Fenster.VariablenBox.Items.Cast(Of String)())
        Assert.Equal(Datei, Fenster.DateinameLabel.Text)
        ' The second part of the dialog filter is a file pattern, checked with Like against the
        ' temporary ".csv" name.
        Assert.True(IO.Path.GetFileName(Datei) Like Fenster.LadeDialog.Filter.Split("|"c)(1))
    End Sub

    <Fact>
    Public Sub Uebernehmen_zeigt_Namen_Takt_Diagramme_und_Karte()
        Uebernehmen()
        Assert.Equal({"1 Zeit", "2 V", "3 Zusatz", "4 X", "5 Y", "6 OX", "7 OY"},
                     {Fenster.ZeitLabel.Text, Fenster.SpeedLabel.Text, Fenster.ZusatzLabel.Text, Fenster.AutoXLabel.Text, Fenster.AutoYLabel.Text, Fenster.ObjektXLabel.Text, Fenster.ObjektYLabel.Text})
        ' The sampling step is 10 ms, the gap between consecutive Zeit values.
        Assert.Equal("10 ms.", Fenster.MesstaktLabel.Text)
        Assert.Equal("300 Werte.", Fenster.AnzeigeAnzahlLabel.Text)
        ' Zeit runs from 10000 ms to 12990 ms and is shown as 10 and 13 seconds. V runs 1..300,
        ' Zusatz 299..0, X 1..300 and Y 2..600.
        Assert.Equal({"300", "1", "10", "11", "13", "299", "0", "300", "1", "2", "600"},
                     {Fenster.SpeedMaxLabel.Text, Fenster.SpeedMinLabel.Text, Fenster.ZeitMinLabel.Text, Fenster.ZeitMittLabel.Text, Fenster.ZeitMaxLabel.Text,
                      Fenster.ZusatzMaxLabel.Text, Fenster.ZusatzMinLabel.Text, Fenster.Kartexminlabel.Text, Fenster.KartexMaxLabel.Text, Fenster.KarteyMinLabel.Text, Fenster.KarteYMaxLabel.Text})
        ' Je Pixelspalte eine Zeile: die höchste Geschwindigkeit in Spalte 300, der höchste Zusatzwert in Spalte 1.
        Dim Speed As Bitmap = Fenster.SpeedPictureBox.Image
        Dim Zusatz As Bitmap = Fenster.ZusatzPictureBox.Image
        ' Column 300 holds V = 300, so its bar reaches the top row. Column 10 holds only V = 10,
        ' so the pixel at mid-height stays white.
        Assert.Equal(Color.Black.ToArgb(), Speed.GetPixel(300, 0).ToArgb())
        Assert.Equal(Color.White.ToArgb(), Speed.GetPixel(10, 50).ToArgb())
        Assert.Equal(Color.Black.ToArgb(), Zusatz.GetPixel(1, 0).ToArgb())
        ' Column 301 lies past the 300 data rows, so nothing is drawn there.
        Assert.Equal(Color.White.ToArgb(), Zusatz.GetPixel(301, 99).ToArgb())
        Dim Karte = Fenster.KartePictureBox
        Assert.True(Schwarz(Karte, Karte.Width \ 2, Karte.Height \ 2))
        Assert.False(Schwarz(Karte, 10, Karte.Height - 10))
    End Sub

    <Fact>
    Public Sub Route_spielt_vor_zurueck_und_stoppt()
        Uebernehmen()
        Fenster.sprungBox.Text = "50"
        Fenster.PlayFaktorBox.Text = "2"
        Fenster.PlayKnopf.PerformClick()
        Assert.True(Fenster.RouteTimer.Enabled)
        Ticken(Fenster.RouteTimer)
        ' Row 90 is at 10000 + 89·10 = 10890 ms. The next tick moves on to row 130, 40 rows later.
        Assert.Equal("10.890 s, Zeile 90", Fenster.AktSekundeLabel.Text)
        Ticken(Fenster.RouteTimer)
        Assert.Equal("11.290 s, Zeile 130", Fenster.AktSekundeLabel.Text)
        Fenster.PauseKnopf.PerformClick()
        Assert.False(Fenster.RouteTimer.Enabled)
        Fenster.BackKnopf.PerformClick()
        Ticken(Fenster.RouteTimer, 4)
        ' Going back from row 130, four ticks would pass below row 1, so the position stops at row
        ' 1.
        Assert.Equal("10.000 s, Zeile 1", Fenster.AktSekundeLabel.Text)
        Fenster.AnfangKnopf.PerformClick()
        Assert.False(Fenster.RouteTimer.Enabled)
        Fenster.PlayKnopf.PerformClick()
        Ticken(Fenster.RouteTimer)
        ' AnfangKnopf resets the position, so playing again reaches the same row 90 as the first
        ' tick.
        Assert.Equal("10.890 s, Zeile 90", Fenster.AktSekundeLabel.Text)
    End Sub

    <Fact>
    Public Sub Fahren_zeigt_Grenzen_Position_und_Abstand()
        FahrenStarten()
        Assert.True(Fenster.MalTimer.Enabled)
        ' The limits come from the rows 121 and 170 set in FahrenStarten: X values 121/170 and Y
        ' values 242/340.
        Assert.Equal({"170", "121", "340", "242"}, {Fenster.FahrMinXBox.Text, Fenster.FahrMaxXBox.Text, Fenster.FahrMaxYBox.Text, Fenster.FahrMinYBox.Text})
        Ticken(Fenster.MalTimer)
        Assert.Equal("11.400 s, Zeile 141", Fenster.FahrSekundeLabel.Text)
        ' Row 141 puts the car at (141, 282) and the object at (144, 286). The offset 3/4 gives a
        ' distance of 5.0, and V = 141.
        Assert.Equal("Abstand 5.0 m, v = 141.0 km/h", Fenster.AbstandLabel.Text)
        Ticken(Fenster.MalTimer)
        ' Row 161 is past row 150, so the object is 0/0.
        Assert.Equal("Abstand nicht def., v = 161.0 km/h", Fenster.AbstandLabel.Text)
        Ticken(Fenster.MalTimer)
        ' Ticks advance 20 rows (121, 141, 161), and the third tick stops at the stop row 170.
        Assert.Equal("11.690 s, Zeile 170", Fenster.FahrSekundeLabel.Text)
        Fenster.MalBackKnopf.PerformClick()
        Ticken(Fenster.MalTimer, 3)
        Assert.Equal("11.200 s, Zeile 121", Fenster.FahrSekundeLabel.Text)
        Fenster.MalStopKnopf.PerformClick()
        Assert.False(Fenster.MalTimer.Enabled)
    End Sub

    <Fact>
    Public Sub Skalieren_verschiebt_das_Auto()
        FahrenStarten()
        Ticken(Fenster.MalTimer, 3)
        Dim Box = Fenster.FahrenPictureBox
        ' At row 170 the car sits at (170, 340), which equals the X box 170 and the Y box 340. The
        ' red mark is therefore drawn in the top-left corner.
        Assert.True(Rot(Box, 0, 0))
        Assert.False(Rot(Box, Box.Width \ 2, Box.Height \ 2))
        Skalieren("180", "160", "350", "330")
        Ticken(Fenster.MalTimer)
        Assert.False(Rot(Box, 0, 0))
        ' With the limits 160..180 and 330..350, the point (170, 340) lies in the middle of both
        ' ranges, so the car moves to the centre of the box.
        Assert.True(Rot(Box, Box.Width \ 2, Box.Height \ 2))
    End Sub

    <Fact>
    Public Sub Spaltennummer_ausserhalb_der_Liste_laedt_nicht()
        ' Column 9 is beyond the eight list entries and 0 is below the first. In both cases the
        ' labels keep their default texts.
        For Each Nummer In {"9", "0"}
            Uebernehmen(Speed:=Nummer)
            Assert.Equal("Messtakt", Fenster.MesstaktLabel.Text)
            Assert.Equal("Anzahl Messwerte", Fenster.AnzeigeAnzahlLabel.Text)
        Next
    End Sub

    <Fact>
    Public Sub Konstante_Spalten_zeichnen_keine_Balken()
        Uebernehmen(Zusatz:="8")
        Assert.Equal("7", Fenster.ZusatzMaxLabel.Text)
        ' Column 8 is always 7, so no bar appears near the bottom of the chart.
        Assert.False(Schwarz(Fenster.ZusatzPictureBox, 150, 92))
        ' Stehendes Fahrzeug: Geschwindigkeit und Auto X bleiben gleich.
        Uebernehmen(Speed:="8", AutoX:="8")
        Assert.Equal("7", Fenster.SpeedMaxLabel.Text)
        Assert.False(Schwarz(Fenster.SpeedPictureBox, 150, 92))
        Fenster.PlayKnopf.PerformClick()
        Ticken(Fenster.RouteTimer)
        ' With a constant speed column, one tick advances 20 rows: 10000 + 20·10 = 10200 ms.
        Assert.Equal("10.200 s, Zeile 21", Fenster.AktSekundeLabel.Text)
    End Sub

    <Fact>
    Public Sub Abspielen_ohne_Daten_startet_nicht()
        ' No file has been loaded, so neither playback button may start its timer.
        Fenster.PlayKnopf.PerformClick()
        Fenster.MalPlayKnopf.PerformClick()
        Assert.False(Fenster.RouteTimer.Enabled Or Fenster.MalTimer.Enabled)
    End Sub

    <Fact>
    Public Sub Gleiche_Skalengrenzen_geben_Faktor_1()
        FahrenStarten()
        Skalieren("100", "100", "250", "250")
        Ticken(Fenster.MalTimer)
        Dim Box = Fenster.FahrenPictureBox
        ' Equal minimum and maximum values on both axes still leave the car drawn inside the box,
        ' near its bottom-right corner.
        Assert.True(Rot(Box, Box.Width - 41, Box.Height - 32))
    End Sub
End Class
