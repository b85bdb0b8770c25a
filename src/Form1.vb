' Loads a semicolon-separated log into a fixed two-dimensional array and replays it in a Windows
' Forms window. The header line fills a list of numbered column names. VariablenKnopf checks the
' seven chosen column numbers and calls laden, which copies those columns into daten, keeps
' per-column minima and maxima, and derives the average sample interval Takt. The same handler
' then draws two bar charts and an overview map once. Two timers read daten: RouteTimer moves a
' marker along the whole map, and MalTimer redraws a zoomed view between a start and a stop row.
' Both step sizes come from Takt, so the play buttons do nothing until data is loaded.
Imports System.ComponentModel

Public Class Form1
    ''' <summary>
    ''' Every off-screen bitmap has this fixed size; each picture box shows only the top-left part,
    ''' sized in Form1_Load.
    ''' </summary>
    Dim maxbreit As Integer = 2000
    Dim maxhoch As Integer = 800
    Dim speedbreit As Integer
    Dim speedhoch As Integer
    ''' <summary>
    ''' Rows of daten represented by one pixel column in both bar charts, set per load.
    ''' </summary>
    Dim SpeedUnitX As Integer
    Dim SpeedFaktorY As Double
    Dim MalBild As New Bitmap(maxbreit, maxhoch)
    Dim MalBildGrafik As Graphics = Graphics.FromImage(MalBild)

    Dim MalZusatz As New Bitmap(maxbreit, maxhoch)
    Dim MalZusatzGrafik As Graphics = Graphics.FromImage(MalZusatz)
    ''' <summary>
    ''' Pixels per data unit for column 3 in the Zusatz chart; 0 when that column is constant.
    ''' </summary>
    Dim zusatzfaktory As Double

    Dim MalKarte As New Bitmap(maxbreit, maxhoch)
    Dim MalKarteGrafik As Graphics = Graphics.FromImage(MalKarte)
    ''' <summary>
    ''' kartebreit and kartehoch are the map's pixel size and also the origin of the mirrored
    ''' mapping used in every map drawing.
    ''' </summary>
    Dim kartebreit As Integer
    Dim kartehoch As Integer
    Dim kartepen As New Pen(Color.Black)
    Dim kartepenKreis As New Pen(Color.Red)
    Dim ObjektPen As New Pen(Color.Blue)
    ''' <summary>
    ''' Pixels per data unit on the map, recomputed from the car X/Y ranges on each load.
    ''' </summary>
    Dim faktorkarteX As Double
    Dim faktorkarteY As Double

    Dim MalFahren As New Bitmap(maxbreit, maxhoch)
    Dim MalFahrenGrafik As Graphics = Graphics.FromImage(MalFahren)
    Dim AbstandPen As New Pen(Color.LimeGreen)

    Dim Datenok As Boolean
    ''' <summary>
    ''' VB array bounds are inclusive, so daten holds 2,000,001 rows by 8 Double columns (about 128
    ''' MB, allocated with the form). Row 0 and column 0 stay unused because loading starts at index
    ''' 1.
    ''' </summary>
    Dim maxzeile As Integer = 2000000
    Dim maxspalte As Integer = 7
    Dim daten(maxzeile, maxspalte) As Double
    Dim NDaten As Integer
    ''' <summary>
    ''' Indexed by the same column numbers as daten: 1 time, 2 speed, 3 Zusatz, 4/5 car X/Y, 6/7
    ''' object X/Y.
    ''' </summary>
    Dim DatMax(maxspalte) As Double
    Dim DatMin(maxspalte) As Double

    ''' <summary>
    ''' True once Play has started a replay. Pause leaves it set, so Play resumes; AnfangKnopf
    ''' clears it, so the next Play rereads sprungBox.
    ''' </summary>
    Dim RouteAktiv As Boolean = False
    Dim WoRoute As Integer
    ''' <summary>
    ''' Rows advanced per RouteTimer tick; negative after BackKnopf.
    ''' </summary>
    Dim Schrittroute As Integer
    ''' <summary>
    ''' Average milliseconds between rows, set by laden.
    ''' </summary>
    Dim Takt As Double
    ''' <summary>
    ''' RouteTimer interval in ms, also used in the step formula.
    ''' </summary>
    Dim Timertakt As Integer = 200

    Dim MalenAktiv As Boolean = False
    Dim WoMalen As Integer
    Dim schrittMalen As Integer
    Dim FaktormalenX As Double
    Dim FaktorMalenY As Double

    Dim fahrenhoch As Integer
    Dim fahrenbreit As Integer
    ''' <summary>
    ''' Data bounds of the zoomed view, set by MalPlayKnopf or SkalierKnopf and read on every
    ''' MalTimer tick.
    ''' </summary>
    Dim MalXMax As Double
    Dim MalXMin As Double
    Dim MalYMax As Double
    Dim MalYMin As Double
    Dim MalTimerTakt As Integer = 200

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both bar charts share this width: the form width minus the settings box and a margin,
        ' e.g. 1600 - 400 - 100 = 1100.
        speedbreit = Size.Width - EinstellungBox.Width - 100
        speedhoch = 100
        EinstellungBox.Location = New Point(Size.Width - EinstellungBox.Width - 20, 30)

        MalBildGrafik.Clear(Color.White)
        ' The map fits under the settings box, beside the y-axis labels, and takes the height left
        ' below that box.
        kartebreit = EinstellungBox.Width - 20 - KarteyMinLabel.Width
        kartehoch = Size.Height - EinstellungBox.Height - 150
        MalKarteGrafik.Clear(Color.White)

        ' Platzieren der Speedanzeige
        SpeedPictureBox.Image = MalBild
        SpeedPictureBox.Size = New Size(speedbreit, speedhoch)
        ' The speed chart sits directly under the Zusatz chart: Zusatz at y 30, speed at y 150,
        ' each 100 pixels tall.
        SpeedPictureBox.Location = New Point(50, 50 + speedhoch)

        ' Axis labels are right-aligned 10 pixels to the left of the chart's x position of 50.
        SpeedMaxLabel.Location = New Point(50 - SpeedMaxLabel.Size.Width - 10, 50 + speedhoch)
        SpeedMinLabel.Location = New Point(50 - SpeedMinLabel.Size.Width - 10, SpeedPictureBox.Location.Y + SpeedPictureBox.Height - SpeedMinLabel.Height)
        SpeedTitellabel.Location = New Point(SpeedPictureBox.Location.X + CInt(SpeedPictureBox.Width / 2) - CInt(SpeedTitellabel.Width / 2), SpeedPictureBox.Location.Y - SpeedTitellabel.Height - 5)

        ZeitMinLabel.Location = New Point(SpeedPictureBox.Location.X, SpeedPictureBox.Location.Y + speedhoch + 5)
        ZeitMaxLabel.Location = New Point(SpeedPictureBox.Location.X + speedbreit - ZeitMaxLabel.Width, SpeedPictureBox.Location.Y + speedhoch + 5)
        ZeitMittLabel.Location = New Point(SpeedPictureBox.Location.X + CInt(SpeedPictureBox.Width / 2) - CInt(ZeitMittLabel.Width / 2), SpeedPictureBox.Location.Y + speedhoch + 5)

        ' Platzieren der Zusatzanzeige
        ZusatzPictureBox.Image = MalZusatz
        ZusatzPictureBox.Size = New Size(speedbreit, speedhoch)
        ZusatzPictureBox.Location = New Point(50, 30)

        ZusatzMaxLabel.Location = New Point(50 - ZusatzMaxLabel.Size.Width - 10, 30)
        ZusatzMinLabel.Location = New Point(50 - ZusatzMinLabel.Size.Width - 10, ZusatzPictureBox.Location.Y + ZusatzPictureBox.Height - ZusatzMinLabel.Height)
        ZusatzTitelLabel.Location = New Point(ZusatzPictureBox.Location.X + CInt(ZusatzPictureBox.Width / 2) - CInt(ZusatzTitelLabel.Width / 2), ZusatzPictureBox.Location.Y - ZusatzTitelLabel.Height - 5)

        MalZusatzGrafik.Clear(Color.White)

        ' Platzieren der Kartenanzeige
        KartePictureBox.Image = MalKarte
        KartePictureBox.Size = New Size(kartebreit, kartehoch)
        KartePictureBox.Location = New Point(EinstellungBox.Location.X + 10 + KarteYMaxLabel.Width, EinstellungBox.Location.Y + EinstellungBox.Height + 30)

        Kartexminlabel.Location = New Point(KartePictureBox.Location.X, KartePictureBox.Location.Y + KartePictureBox.Height + 10)
        KartexMaxLabel.Location = New Point(KartePictureBox.Location.X + KartePictureBox.Width - KartexMaxLabel.Width, KartePictureBox.Location.Y + KartePictureBox.Height + 10)
        KarteyMinLabel.Location = New Point(EinstellungBox.Location.X, KartePictureBox.Location.Y + KartePictureBox.Height - KarteyMinLabel.Height)
        KarteYMaxLabel.Location = New Point(EinstellungBox.Location.X, KartePictureBox.Location.Y)


        RouteTimer.Interval = Timertakt

        FahrGroupBox.Location = New Point(SpeedPictureBox.Location.X, SpeedPictureBox.Location.Y + SpeedPictureBox.Height + 40)
        FahrenPictureBox.Location = New Point(SpeedPictureBox.Location.X, FahrGroupBox.Location.Y + FahrGroupBox.Height + 30)
        FahrenPictureBox.Width = speedbreit
        ' The replay view fills the form height remaining down to 100 pixels above the form's
        ' bottom.
        fahrenhoch = Size.Height - FahrenPictureBox.Location.Y - 100
        fahrenbreit = speedbreit
        FahrenPictureBox.Height = fahrenhoch
        ' Only the area the picture box shows is painted white.
        MalFahrenGrafik.FillRectangle(Brushes.White, 0, 0, speedbreit, FahrenPictureBox.Height)
        FahrenPictureBox.Image = MalFahren

        ' These four boxes double as axis labels and as inputs for SkalierKnopf.
        FahrMaxYBox.Location = New Point(SpeedMinLabel.Location.X, FahrenPictureBox.Location.Y)
        FahrMinYBox.Location = New Point(SpeedMinLabel.Location.X, FahrenPictureBox.Location.Y + FahrenPictureBox.Height - FahrMinYBox.Height)
        FahrMinXBox.Location = New Point(FahrenPictureBox.Location.X, FahrenPictureBox.Location.Y + FahrenPictureBox.Height + 10)
        FahrMaxXBox.Location = New Point(FahrenPictureBox.Location.X + FahrenPictureBox.Width - FahrMaxXBox.Width, FahrenPictureBox.Location.Y + FahrenPictureBox.Height + 10)

        ' A scale of 1.0 until MalPlayKnopf or SkalierKnopf sets a range.
        FaktormalenX = 1.0
        FaktorMalenY = 1.0

    End Sub

    Private Sub LadeKnopf_Click(sender As Object, e As EventArgs) Handles LadeKnopf.Click
        ' Choosing a file raises LadeDialog_FileOk, which reads only the header.
        LadeDialog.ShowDialog()
    End Sub

    Private Sub RouteTimer_Tick(sender As Object, e As EventArgs) Handles RouteTimer.Tick
        Dim i, j, k As Integer
        Dim x1, y1 As Integer

        ' Clamped to rows 1..NDaten, e.g. at row 995 with a step of 10 and 1000 rows, the position
        ' becomes 1000 and stays there.
        WoRoute = WoRoute + Schrittroute
        If WoRoute < 1 Then WoRoute = 1
        If WoRoute > NDaten Then WoRoute = NDaten

        ' The whole map is redrawn on each tick so the previous marker disappears.
        MalKarteGrafik.Clear(Color.White)
        ' X is mirrored: x = kartebreit - (X - min) * factor. With a width of 300 and X from 0 to
        ' 600, the factor is 0.5, so X = 600 lands at pixel 0 on the left. Larger Y lands higher
        ' up.
        x1 = kartebreit - Math.Truncate((daten(1, 4) - DatMin(4)) * faktorkarteX)
        y1 = kartehoch - Math.Truncate((daten(1, 5) - DatMin(5)) * faktorkarteY)
        ' Only every 100th row is joined, which keeps each redraw short for long logs.
        For i = 2 To NDaten Step 100
            j = kartebreit - Math.Truncate((daten(i, 4) - DatMin(4)) * faktorkarteX)
            k = kartehoch - Math.Truncate((daten(i, 5) - DatMin(5)) * faktorkarteY)
            MalKarteGrafik.DrawLine(kartepen, x1, y1, j, k)
            x1 = j
            y1 = k
        Next i

        ' Object positions use the car's minima and factors so both share one coordinate frame; a
        ' row with 0 in either object coordinate gets no marker.
        For i = 2 To NDaten Step 100
            x1 = kartebreit - Math.Truncate((daten(i, 6) - DatMin(4)) * faktorkarteX)
            y1 = kartehoch - Math.Truncate((daten(i, 7) - DatMin(5)) * faktorkarteY)
            If daten(i, 6) <> 0 And daten(i, 7) <> 0 Then MalKarteGrafik.DrawRectangle(ObjektPen, x1 - 10, y1 - 10, 20, 20)
        Next i


        x1 = kartebreit - Math.Truncate((daten(WoRoute, 4) - DatMin(4)) * faktorkarteX)
        y1 = kartehoch - Math.Truncate((daten(WoRoute, 5) - DatMin(5)) * faktorkarteY)
        MalKarteGrafik.DrawEllipse(kartepenKreis, x1 - 5, y1 - 5, 10, 10)

        KartePictureBox.Image = MalKarte

        ' The time column is treated as milliseconds and shown in seconds with the row number.
        AktSekundeLabel.Text = (daten(WoRoute, 1) / 1000).ToString("F3") + " s, Zeile " & WoRoute

    End Sub

    Private Sub PlayKnopf_Click(sender As Object, e As EventArgs) Handles PlayKnopf.Click
        ' Takt is 0 before a load and not a number after a load of one row.
        If Not Takt > 0 Then Exit Sub
        If RouteAktiv = False Then
            RouteAktiv = True
            ' Only the first Play reads the start row; later presses change just the step.
            WoRoute = Val(sprungBox.Text)
            ' Rows per tick = factor * 200 ms / Takt, e.g. factor 1 and Takt 20 ms gives 10 rows
            ' per 200 ms tick, i.e. real time. A result below 1 truncates to 0.
            Schrittroute = Math.Truncate(Val(PlayFaktorBox.Text) * Timertakt / Takt)
            RouteTimer.Enabled = True
        Else
            Schrittroute = Math.Truncate(Val(PlayFaktorBox.Text) * Timertakt / Takt)
            RouteTimer.Enabled = True
        End If

    End Sub

    Private Sub PauseKnopf_Click(sender As Object, e As EventArgs) Handles PauseKnopf.Click
        ' The position and RouteAktiv are kept, so Play continues from here.
        RouteTimer.Enabled = False
    End Sub

    Private Sub AnfangKnopf_Click(sender As Object, e As EventArgs) Handles AnfangKnopf.Click
        RouteTimer.Enabled = False
        RouteAktiv = False
    End Sub

    Private Sub BackKnopf_Click(sender As Object, e As EventArgs) Handles BackKnopf.Click
        If RouteAktiv = True And Takt > 0 Then
            ' Reverse playback only works once a replay has been started, at the same speed as
            ' forward.
            Schrittroute = -1 * Math.Truncate(Val(PlayFaktorBox.Text) * Timertakt / Takt)
            RouteTimer.Enabled = True
        End If
    End Sub

    Private Sub SkalierKnopf_Click(sender As Object, e As EventArgs) Handles SkalierKnopf.Click
        ' The box at the left edge (FahrMinXBox) holds the larger X because the plot is
        ' mirrored. Editing these four boxes and pressing Skalieren zooms the replay view.
        MalXMax = Val(FahrMinXBox.Text)
        MalYMax = Val(FahrMaxYBox.Text)
        MalXMin = Val(FahrMaxXBox.Text)
        MalYMin = Val(FahrMinYBox.Text)

        ' Equal bounds would divide by zero, so the scale falls back to 1.0. Otherwise, e.g. a
        ' width of 1100 over X 200..310 gives 10 pixels per unit.
        If MalXMax = MalXMin Then
            FaktormalenX = 1.0
        Else
            FaktormalenX = FahrenPictureBox.Width / (MalXMax - MalXMin)
        End If

        If MalYMax = MalYMin Then
            FaktorMalenY = 1.0
        Else
            FaktorMalenY = FahrenPictureBox.Height / (MalYMax - MalYMin)
        End If
    End Sub

    Private Sub MalPlayKnopf_Click(sender As Object, e As EventArgs) Handles MalPlayKnopf.Click
        Dim i, j, xj As Integer

        If Not Takt > 0 Then Exit Sub
        If MalenAktiv = False Then
            ' j is the start row and xj the stop row, both taken from the text boxes.
            j = Val(StartSprungBox.Text)
            xj = Val(StoppSprungBox.Text)

            ' Bounds are seeded from the start row, then widened over the inclusive range
            ' start..stop.
            MalXMax = daten(j, 4)
            MalXMin = daten(j, 4)
            MalYMax = daten(j, 5)
            MalYMin = daten(j, 5)

            For i = j To xj
                If daten(i, 4) > MalXMax Then MalXMax = daten(i, 4)
                If daten(i, 5) > MalYMax Then MalYMax = daten(i, 5)
                If daten(i, 4) < MalXMin Then MalXMin = daten(i, 4)
                If daten(i, 5) < MalYMin Then MalYMin = daten(i, 5)
            Next i

            ' The bounds are written back for editing and Skalieren. CInt rounds them, so
            ' rescaling from the boxes can shift the view slightly.
            FahrMinXBox.Text = CInt(MalXMax)
            FahrMinYBox.Text = CInt(MalYMin)
            FahrMaxXBox.Text = CInt(MalXMin)
            FahrMaxYBox.Text = CInt(MalYMax)

            If MalXMax = MalXMin Then
                FaktormalenX = 1.0
            Else
                FaktormalenX = FahrenPictureBox.Width / (MalXMax - MalXMin)
            End If

            If MalYMax = MalYMin Then
                FaktorMalenY = 1.0
            Else
                FaktorMalenY = FahrenPictureBox.Height / (MalYMax - MalYMin)
            End If

            ' The first start also fixes the scale; later presses only change the step, so a
            ' manual Skalieren stays in effect.
            MalenAktiv = True
            WoMalen = Val(StartSprungBox.Text)
            schrittMalen = Math.Truncate(Val(MalSpielfaktorbox.Text) * MalTimerTakt / Takt)
            MalTimer.Enabled = True
        Else
            ' Resume or speed change, with the same step formula as PlayKnopf but using
            ' MalTimerTakt.
            MalTimer.Enabled = True
            schrittMalen = Math.Truncate(Val(MalSpielfaktorbox.Text) * MalTimerTakt / Takt)
        End If
    End Sub

    Private Sub MalPauseKnopf_Click(sender As Object, e As EventArgs) Handles MalPauseKnopf.Click
        MalTimer.Enabled = False
    End Sub

    Private Sub MalStopKnopf_Click(sender As Object, e As EventArgs) Handles MalStopKnopf.Click
        MalTimer.Enabled = False
        MalenAktiv = False
    End Sub

    Private Sub MalBackKnopf_Click(sender As Object, e As EventArgs) Handles MalBackKnopf.Click
        If MalenAktiv = True And Takt > 0 Then
            schrittMalen = -1 * Math.Truncate(Val(MalSpielfaktorbox.Text) * MalTimerTakt / Takt)
            MalTimer.Enabled = True
        End If
    End Sub

    Private Sub MalTimer_Tick(sender As Object, e As EventArgs) Handles MalTimer.Tick
        Dim i, j, xj As Integer
        Dim x1, y1, x2, y2 As Integer
        Dim Abstand As Double

        ' A negative step from MalBackKnopf moves backwards; the clamp below stops it at the start
        ' row.
        WoMalen = WoMalen + schrittMalen

        ' Begrenzen der Wolleinstellung auf das Intervall start--stopp
        If WoMalen < Val(StartSprungBox.Text) Then WoMalen = Val(StartSprungBox.Text)
        If WoMalen > Val(StoppSprungBox.Text) Then WoMalen = Val(StoppSprungBox.Text)

        ' Each tick redraws the range path, the car and the object from scratch.
        MalFahrenGrafik.Clear(Color.White)
        j = Val(StartSprungBox.Text)
        xj = Val(StoppSprungBox.Text)

        ' Same mirrored mapping as the map, but with the zoom bounds and the FahrenPictureBox
        ' size.
        x1 = fahrenbreit - Math.Truncate((daten(j, 4) - MalXMin) * FaktormalenX)
        y1 = fahrenhoch - Math.Truncate((daten(j, 5) - MalYMin) * FaktorMalenY)
        ' Starts one row after the start row and joins every 100th row up to the stop row.
        For i = j + 1 To xj Step 100
            x2 = fahrenbreit - Math.Truncate((daten(i, 4) - MalXMin) * FaktormalenX)
            y2 = fahrenhoch - Math.Truncate((daten(i, 5) - MalYMin) * FaktorMalenY)
            MalFahrenGrafik.DrawLine(kartepen, x1, y1, x2, y2)
            x1 = x2
            y1 = y2
        Next i

        ' Anzeigen des Autos und des Objektes
        ' Anzeigen des Autos als roter Kreis
        x1 = fahrenbreit - Math.Truncate((daten(WoMalen, 4) - MalXMin) * FaktormalenX)
        y1 = fahrenhoch - Math.Truncate((daten(WoMalen, 5) - MalYMin) * FaktorMalenY)
        MalFahrenGrafik.DrawEllipse(kartepenKreis, x1 - 5, y1 - 5, 10, 10)

        ' Anzeigen des Objektes als blaues Rechteck
        x2 = fahrenbreit - Math.Truncate((daten(WoMalen, 6) - MalXMin) * FaktormalenX)
        y2 = fahrenhoch - Math.Truncate((daten(WoMalen, 7) - MalYMin) * FaktorMalenY)
        If daten(WoMalen, 6) <> 0 And daten(WoMalen, 7) <> 0 Then
            ' Euclidean distance in data units, labelled as metres, e.g. car (0,0) and object
            ' (3,4) give 5.0.
            Abstand = Math.Sqrt((daten(WoMalen, 6) - daten(WoMalen, 4)) ^ 2 + (daten(WoMalen, 7) - daten(WoMalen, 5)) ^ 2)
            MalFahrenGrafik.DrawRectangle(ObjektPen, x2 - 5, y2 - 5, 10, 10)
            MalFahrenGrafik.DrawLine(AbstandPen, x1, y1, x2, y2)
            AbstandLabel.Text = "Abstand " + Abstand.ToString("F1") + " m, v = " + daten(WoMalen, 2).ToString("F1") + " km/h"
        Else
            ' Without object coordinates only the speed, column 2 labelled in km/h, is shown.
            AbstandLabel.Text = "Abstand nicht def., v = " + daten(WoMalen, 2).ToString("F1") + " km/h"
        End If

        FahrenPictureBox.Image = MalFahren
        FahrSekundeLabel.Text = (daten(WoMalen, 1) / 1000).ToString("F3") + " s, Zeile " & WoMalen
    End Sub

    Private Sub LadeDialog_FileOk(sender As Object, e As CancelEventArgs) Handles LadeDialog.FileOk
        Dim Datei As IO.StreamReader
        Dim Zeile As String
        Dim Felder() As String
        Dim i As Integer


        Datei = My.Computer.FileSystem.OpenTextFileReader(LadeDialog.FileName)
        DateinameLabel.Text = LadeDialog.FileName

        VariablenBox.Items.Clear()
        ' Only the header line is read here; laden reads the data rows later.
        Zeile = Datei.ReadLine()
        Felder = Split(Zeile, ";")
        For i = 0 To Felder.Length - 1
            ' Entries are numbered from 1, matching the numbers typed into the column boxes and
            ' the "- 1" used when indexing.
            VariablenBox.Items.Add((i + 1).ToString("##") + " " + Felder(i))
        Next i

        Datei.Close()
    End Sub

    Private Sub laden()
        Dim Datei As IO.StreamReader
        Dim Zeile As String
        Dim Felder() As String
        Dim NZeile As Integer = 0
        Dim j As Integer

        Datei = My.Computer.FileSystem.OpenTextFileReader(LadeDialog.FileName)
        Try
            ' Skips the header line.
            Zeile = Datei.ReadLine()
            Ausgabe.Text = "Laden"

            ' Start values that any ordinary first row replaces.
            For j = 1 To maxspalte
                DatMax(j) = -100000000.0
                DatMin(j) = 100000000.0
            Next j

            ' Reading stops at the end of the file or after maxzeile rows, whichever comes first.
            Do While Datei.EndOfStream = False And NZeile < maxzeile
                Zeile = Datei.ReadLine()
                Felder = Split(Zeile, ";")
                NZeile = NZeile + 1
                For j = 1 To maxspalte
                    Select Case (j)
                        Case 1
                            ' Val reads the leading number with '.' as the decimal point and gives
                            ' 0 for empty or non-numeric text. A missing field throws, and Finally
                            ' still closes the file.
                            daten(NZeile, j) = Val(Felder(CInt(ZeitBox.Text) - 1))
                        Case 2
                            daten(NZeile, j) = Val(Felder(CInt(SpeedBox.Text) - 1))
                        Case 3
                            daten(NZeile, j) = Val(Felder(CInt(ZusatzBox.Text) - 1))
                        Case 4
                            daten(NZeile, j) = Val(Felder(CInt(AutoXBox.Text) - 1))
                        Case 5
                            daten(NZeile, j) = Val(Felder(CInt(AutoYBox.Text) - 1))
                        Case 6
                            daten(NZeile, j) = Val(Felder(CInt(ObjektXBox.Text) - 1))
                        Case 7
                            daten(NZeile, j) = Val(Felder(CInt(ObjektYBox.Text) - 1))
                    End Select
                    If daten(NZeile, j) > DatMax(j) Then DatMax(j) = daten(NZeile, j)
                    If daten(NZeile, j) < DatMin(j) Then DatMin(j) = daten(NZeile, j)
                Next j
            Loop

            NDaten = NZeile
            If NDaten > 0 Then
                ' Average interval, e.g. times 0..9990 ms over 1000 rows give 9990 / 999 = 10 ms.
                Takt = (daten(NDaten, 1) - daten(1, 1)) / (NDaten - 1)
                MesstaktLabel.Text = Takt.ToString("###") + " ms."
                AnzeigeAnzahlLabel.Text = NDaten.ToString("############") + " Werte."
            End If
        Finally
            ' The reader is closed even when a row fails to parse.
            Datei.Close()
        End Try
    End Sub

    Private Sub VariablenKnopf_Click(sender As Object, e As EventArgs) Handles VariablenKnopf.Click
        Dim i, j, k As Integer

        ' Loading goes ahead only if every one of the seven column numbers lies in 1..item count;
        ' each valid one shows its header name.
        Datenok = True
        If VariablenBox.Items.Count > 0 Then
            If Val(ZeitBox.Text) <= VariablenBox.Items.Count And Val(ZeitBox.Text) > 0 Then
                ZeitLabel.Text = VariablenBox.Items.Item(Val(ZeitBox.Text) - 1)
            Else
                Datenok = False
            End If
            If Val(SpeedBox.Text) <= VariablenBox.Items.Count And Val(SpeedBox.Text) > 0 Then
                SpeedLabel.Text = VariablenBox.Items.Item(Val(SpeedBox.Text) - 1)
            Else
                Datenok = False
            End If
            If Val(ZusatzBox.Text) <= VariablenBox.Items.Count And Val(ZusatzBox.Text) > 0 Then
                ZusatzLabel.Text = VariablenBox.Items.Item(Val(ZusatzBox.Text) - 1)
            Else
                Datenok = False
            End If
            If Val(AutoXBox.Text) <= VariablenBox.Items.Count And Val(AutoXBox.Text) > 0 Then
                AutoXLabel.Text = VariablenBox.Items.Item(Val(AutoXBox.Text) - 1)
            Else
                Datenok = False
            End If
            If Val(AutoYBox.Text) <= VariablenBox.Items.Count And Val(AutoYBox.Text) > 0 Then
                AutoYLabel.Text = VariablenBox.Items.Item(Val(AutoYBox.Text) - 1)
            Else
                Datenok = False
            End If
            If Val(ObjektXBox.Text) <= VariablenBox.Items.Count And Val(ObjektXBox.Text) > 0 Then
                ObjektXLabel.Text = VariablenBox.Items.Item(Val(ObjektXBox.Text) - 1)
            Else
                Datenok = False
            End If
            If Val(ObjektYBox.Text) <= VariablenBox.Items.Count And Val(ObjektYBox.Text) > 0 Then
                ObjektYLabel.Text = VariablenBox.Items.Item(Val(ObjektYBox.Text) - 1)
            Else
                Datenok = False
            End If
        Else
            Datenok = False
        End If

        If Datenok Then
            laden()
            MalBildGrafik.Clear(Color.White)
            MalKarteGrafik.Clear(Color.White)
            Ausgabe.Text = "Zeichnen" & daten(100, 2)
            ' Rows per pixel column, e.g. 10000 rows over 1000 pixels give 11, so columns 1..909
            ' get bars and the rest stay blank.
            SpeedUnitX = Math.Truncate(NDaten / speedbreit) + 1
            ' A constant speed has zero range. Factor 0 then leaves every bar at height 0.
            If (DatMax(2) - DatMin(2)) > 0 Then
                SpeedFaktorY = speedhoch / (DatMax(2) - DatMin(2))
            Else
                SpeedFaktorY = 0.0
            End If
            For i = 1 To speedbreit
                If i * SpeedUnitX <= NDaten Then
                    ' Bar height from the speed minimum, e.g. speeds 0..200 over 100 pixels give
                    ' 0.5 per unit, so 120 fills pixels 40..100 in black.
                    j = (daten(i * SpeedUnitX, 2) - DatMin(2)) * SpeedFaktorY
                    For k = speedhoch - j To speedhoch
                        MalBild.SetPixel(i, k, Color.Black)
                    Next k
                End If
            Next i

            SpeedMaxLabel.Text = CInt(DatMax(2))
            SpeedMinLabel.Text = CInt(DatMin(2))
            ' The time axis is labelled in seconds; the middle label is the midpoint divided by
            ' 1000.
            ZeitMinLabel.Text = CInt(DatMin(1) / 1000)
            ZeitMaxLabel.Text = CInt(DatMax(1) / 1000)
            ZeitMittLabel.Text = CInt((DatMax(1) + DatMin(1)) / 2000)

            SpeedPictureBox.Image = MalBild

            MalZusatzGrafik.Clear(Color.White)
            ' Same bar drawing as for speed, but for column 3 with its own scale.
            If (DatMax(3) - DatMin(3)) > 0 Then
                zusatzfaktory = speedhoch / (DatMax(3) - DatMin(3))
            Else
                zusatzfaktory = 0.0
            End If
            For i = 1 To speedbreit
                If i * SpeedUnitX <= NDaten Then
                    j = (daten(i * SpeedUnitX, 3) - DatMin(3)) * zusatzfaktory
                    For k = speedhoch - j To speedhoch
                        MalZusatz.SetPixel(i, k, Color.Black)
                    Next k
                End If
            Next i

            ZusatzMaxLabel.Text = CInt(DatMax(3))
            ZusatzMinLabel.Text = CInt(DatMin(3))
            ZusatzTitelLabel.Text = ZusatzLabel.Text
            ZusatzTitelLabel.Location = New Point(ZusatzPictureBox.Location.X + CInt(ZusatzPictureBox.Width / 2) - CInt(ZusatzTitelLabel.Width / 2), ZusatzPictureBox.Location.Y - ZusatzTitelLabel.Height - 5)

            ZusatzPictureBox.Image = MalZusatz

            ' The left label shows the maximum X because the map is mirrored.
            Kartexminlabel.Text = CInt(DatMax(4))
            KartexMaxLabel.Text = CInt(DatMin(4))

            KarteyMinLabel.Text = CInt(DatMin(5))
            KarteYMaxLabel.Text = CInt(DatMax(5))

            ' Constant coordinates fall back to a scale of 1.0 instead of dividing by zero.
            If DatMax(4) = DatMin(4) Then
                faktorkarteX = 1.0
            Else
                faktorkarteX = KartePictureBox.Width / (DatMax(4) - DatMin(4))
            End If
            If DatMax(5) = DatMin(5) Then
                faktorkarteY = 1.0
            Else
                faktorkarteY = KartePictureBox.Height / (DatMax(5) - DatMin(5))
            End If

            Dim x1, y1 As Integer
            Dim x2, y2 As Integer

            x1 = kartebreit - Math.Truncate((daten(1, 4) - DatMin(4)) * faktorkarteX)
            y1 = kartehoch - Math.Truncate((daten(1, 5) - DatMin(5)) * faktorkarteY)
            ' The red circle marks the first row's position until RouteTimer starts redrawing.
            MalKarteGrafik.DrawEllipse(kartepenKreis, x1 - 5, y1 - 5, 10, 10)
            For i = 2 To NDaten Step 100
                x2 = kartebreit - Math.Truncate((daten(i, 4) - DatMin(4)) * faktorkarteX)
                y2 = kartehoch - Math.Truncate((daten(i, 5) - DatMin(5)) * faktorkarteY)
                MalKarteGrafik.DrawLine(kartepen, x1, y1, x2, y2)
                x1 = x2
                y1 = y2
            Next i

            ' Object markers use the same sampling and zero rule as in RouteTimer_Tick.
            For i = 2 To NDaten Step 100
                x1 = kartebreit - Math.Truncate((daten(i, 6) - DatMin(4)) * faktorkarteX)
                y1 = kartehoch - Math.Truncate((daten(i, 7) - DatMin(5)) * faktorkarteY)
                If daten(i, 6) <> 0 And daten(i, 7) <> 0 Then MalKarteGrafik.DrawRectangle(ObjektPen, x1 - 10, y1 - 10, 20, 20)
            Next i

            KartePictureBox.Image = MalKarte

        End If
    End Sub
End Class
